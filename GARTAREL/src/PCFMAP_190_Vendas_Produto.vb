' Builds a product sales report for a date range. On load, the form fills its lookup lists for
' families, clients, sellers, operators, terminals, client types and regions. When Print is
' pressed, btnPrint_Click creates an empty temporary DBF (xCriaTempFile) and fills it through
' xExtraiDados, which walks the movement table by date and filters each line against the form's
' choices. It then picks one of two Crystal report files and opens the CRPrint dialog. The
' form-level fields w_file and lCancel tie these steps together, and xCriaTempFile must run before
' xExtraiDados opens the work file exclusively. The sx_ calls that take no handle act on whichever
' table was opened or selected last, which is why the code calls sx_Select before each read or
' write.
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinStatusBar
Imports Infragistics.Win.UltraWinSchedule
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win
Imports Apollo.ApolloAPI
Imports System.IO
Imports System
Imports Microsoft.VisualBasic
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.DirectoryServices
Imports System.Data.Odbc
Imports GdPicture
Imports System.Drawing.Image
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Infragistics.Documents.Excel

Public Class PCFMAP_190_Vendas_Produto


    ' VAR GLOBAIS =========================================================================

    Dim mWid1 As Integer = 104
    ''' <summary>
    ''' Narrow and wide combo widths. The click handlers compare a combo's Width with these to tell
    ''' whether it is listing codes (narrow) or names (wide), so the width doubles as the list-mode
    ''' flag.
    ''' </summary>
    Dim mWid2 As Integer = 312
    ''' <summary>
    ''' Top positions of the client toggle button (mTop1) and the seller toggle button (mTop2).
    ''' </summary>
    Dim mTop1 As Integer = 80
    Dim mTop2 As Integer = 104
    ''' <summary>
    ''' X positions of a toggle button: mLef sits beside a narrow combo and mRig beside a wide one.
    ''' </summary>
    Dim mLef As Integer = 208
    Dim mRig As Integer = 412

    ''' <summary>
    ''' Base path of the temporary work table, without extension. It is set in btnPrint_Click and
    ''' read by xCriaTempFile and xExtraiDados.
    ''' </summary>
    Dim w_file As String

    ''' <summary>
    ''' Stop flag. btnCancel sets it and the extraction loop polls it. xExtraiDados also sets it
    ''' when no movements fall in the range, so btnPrint_Click stops before printing.
    ''' </summary>
    Dim lCancel As Boolean = False
    ''' <summary>
    ''' Scratch value that holds record counts in the load routine. xExtraiDados declares its own
    ''' local x, which hides this field there.
    ''' </summary>
    Dim x

    ' =====================================================================================
    Private Sub PCFMAP_190_Vendas_Produto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Duplo tipo de itens por Valores : Pesos Cobre 

        sTipo.CheckedIndex = 0

        ' sFamLen's text is later used as a character count: the first that many characters of a
        ' product code form its family.
        sFamLen.Text = mClassLen

        ' Each lookup follows the same steps: open shared, set the index, go to top, read until
        ' end of file, then close. In these For loops sx_Eof returns -1 at the end, while the Do
        ' loops test for 0 to keep going.
        Call XUSE(fPCFFAM, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFFAM1"))
        sFam.MaxVisible = 8
        Call sx_GoTop()
        ' The loop counter R% is also the index of the grid row just added, so AddRow and ItemText
        ' stay in step. The bound of 65000 caps the number of rows loaded.
        For R% = 0 To 65000
            If sx_Eof() = -1 Then

                Exit For

            Else

                sFam.AddRow()
                sFam.ItemText(R%, 0) = sx_GetString("F_CODE")
                sFam.ItemText(R%, 1) = sx_GetString("F_NAME")

            End If
            Call sx_Skip(1)
        Next
        Call sx_Close()

        ' CLIENTES  =======================================================================

        sCliCode.Items.Clear()

        ' Carrega o Cód dos Clientes sem descrição

        Call XUSE(fNORVALIA, "SHARE")
        ' Clients are first listed by code in NORVALIA1 order, which matches the narrow starting
        ' width.
        Call sx_SetOrder(sx_TagArea("NORVALIA1"))
        Call sx_GoTop()
        Do While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            Call sx_Skip(1)
        Loop
        Call sx_Close()

        ' Carrega os Vendedores ===========================================================

        sVendCode.Items.Clear()

        ' Sellers are listed by code, in the same way as clients.
        Call XUSE(fPCFVEN, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFVEN1"))
        Call sx_GoTop()

        Do While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            Call sx_Skip(1)
        Loop
        Call sx_Close()

        ' Carrega os Operadores ===========================================================

        Call XUSE(fPCFOPE, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFOPE1"))
        sOper.MaxVisible = 6
        Call sx_GoTop()

        For R% = 0 To 65000
            If sx_Eof() = -1 Then

                Exit For

            Else

                sOper.AddRow()
                sOper.ItemText(R%, 0) = sx_GetString("O_OPER")
                sOper.ItemText(R%, 1) = sx_GetString("O_NAME")

            End If
            Call sx_Skip(1)
        Next
        Call sx_Close()

        ' Carrega os Terminais  ============================================================

        Call XUSE(fPCFTER, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFTER1"))
        sTermid.MaxVisible = 6
        Call sx_GoTop()

        For R% = 0 To 65000
            If sx_Eof() = -1 Then

                Exit For

            Else

                sTermid.AddRow()
                sTermid.ItemText(R%, 0) = sx_GetString("T_TERMID")
                sTermid.ItemText(R%, 1) = sx_GetString("T_LOCAL")

            End If
            Call sx_Skip(1)
        Next
        Call sx_Close()

        ' Carrega os Tipos de Cliente  ==================================================== 

        Call XUSE(fPCFTIP, "SHARE")
        sType.AllHeaderCaptions = "Cod;Tipo"
        ' MaxVisible is set to the table's record count, so the drop-down is sized to the whole
        ' list.
        x = sx_RecCount()
        sType.MaxVisible = x
        Call sx_GoTop()

        For R% = 0 To 65000
            If sx_Eof() = -1 Then

                Exit For

            Else

                sType.AddRow()
                sType.ItemText(R%, 0) = sx_GetString("T_CODE")
                sType.ItemText(R%, 1) = sx_GetString("T_NAME")

            End If
            Call sx_Skip(1)
        Next
        Call sx_Close()

        ' Carrega as Regiões  ==================================================== 

        Call XUSE(fPCFREG, "SHARE")
        sRegion.AllHeaderCaptions = "Cod;Região"
        x = sx_RecCount()
        sRegion.MaxVisible = x
        Call sx_GoTop()

        For R% = 0 To 65000
            If sx_Eof() = -1 Then

                Exit For

            Else

                sRegion.AddRow()
                sRegion.ItemText(R%, 0) = sx_GetString("R_CODE")
                sRegion.ItemText(R%, 1) = sx_GetString("R_NAME")

            End If
            Call sx_Skip(1)
        Next
        Call sx_Close()

        ' Both combos start narrow, so the toggle handlers read them as code lists.
        sCliCode.Width = mWid1
        sVendCode.Width = mWid1

        ' Default document-type boxes. xExtraiDados turns these into the letter string mDtp.
        sInv.Checked = True
        sGR.Checked = False
        sNC.Checked = True
        sND.Checked = True
        sVD.Checked = True
        sGT.Checked = False
        sNC_VD.Checked = True

        ' Default status boxes. xExtraiDados turns these into the letter string mStat.
        sOpen.Checked = False
        sPend.Checked = True
        sClosed.Checked = True
        sStatusX.Checked = False
        sAnulados.Checked = False

        ' The default range runs from the first day of the current month to today; on the 15th of
        ' a month, for example, it covers the 1st to the 15th.
        sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1)
        sDateTo.Value = Today
        lExtract.Visible = False

    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Set before disposing, so an extraction loop that is still running sees the flag after
        ' its DoEvents call and stops.
        lCancel = True
        Me.Dispose()

    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' Disabled to block a second run while this one is working. Among the shown code, only the
        ' no-data path in xExtraiDados enables it again.
        btnPrint.Enabled = False

        ' Cleared so that a cancel from an earlier run does not stop this one.
        lCancel = False

        mPrtFilter = ""
        mRepName = "Produtos Vendidos entre   " & sDateFrom.Text & " e " & sDateTo.Text

        ' cria ficheiro temporário de trabalho 

        w_file = mTempFolder & "T0000190"
        ' The work table must exist before xExtraiDados opens it exclusively.
        Call xCriaTempFile(w_file)

        ' On return, lCancel is True if the operator cancelled or if no movement fell in the date
        ' range.
        Call xExtraiDados()

        ' An operator cancel, or an extraction that found no transactions, stops here.
        If lCancel = True Then

            Exit Sub

        End If

        ' mReport

        If sTipo.CheckedIndex = 0 Then
            ' CheckedIndex 0 selects CR_PCF190 and any other index selects CR_PCF191. Both paths
            ' are resolved under mPath8.
            mReport = mPath8 & "CR_PCF190.rpt"


        Else
            mReport = mPath8 & "CR_PCF191.rpt"
        End If

        mSubRep = ""
        mPrtFilter = ""
        ' Form-wide globals that set up the print run; records are sorted on NOME.
        mChangeSeq = True
        mSelectedSort = "NOME"

        If sSumario.Checked = True Then

            ' This only switches the summary on; when the box is clear, mSummary keeps whatever
            ' value it already had.
            mSummary = True

        End If

        Me.Cursor = Cursors.Default


        ' If the chosen report file is absent, the routine stops before the form is hidden.
        If File.Exists(mReport) = False Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' The form is hidden while the modal CRPrint dialog runs, and the dialog is disposed once
        ' it closes.
        Me.Hide()

        Dim f As New CRPrint
        f = New CRPrint
        f.ShowDialog()
        f.Dispose()

    End Sub

    ''' <summary>
    ''' Returns the client combo to narrow mode and turns the chosen name back into a code. It seeks
    ''' the name index NORVALIA2, reads C_CLIENT, and writes the result both to the global mCliCode
    ''' and to the combo text.
    ''' </summary>
    Function xPosCli()

        ' Select ComboClient
        CliControl.Location = New System.Drawing.Point(mLef, mTop1)
        sCliCode.Width = mWid1

        Dim Temp As String

        Temp = sCliCode.Text
        Call XUSE(fNORVALIA, "SHARE")
        Call sx_SetOrder(sx_TagArea("NORVALIA2"))
        ' Pads or cuts the text to exactly 35 characters, so the key has a fixed length; for
        ' example, "ABC" becomes "ABC" followed by 32 spaces.
        Call sx_Seek(Mid(Temp & Space(35), 1, 35))
        mCliCode = sx_GetString("C_CLIENT")
        Call sx_Close()

        sCliCode.Text = mCliCode
        sCliCode.Refresh()

    End Function

    ''' <summary>
    ''' Returns the seller combo to narrow mode and turns the chosen seller name into its A_CODE. It
    ''' finds the name with sx_Locate and leaves the combo empty when no record matches.
    ''' </summary>
    Function xPosVend()

        VendControl.Location = New System.Drawing.Point(mLef, mTop2)

        ' Fica com o Cod do Vendedor

        Dim t1 As String, Vend As String

        t1 = Trim(sVendCode.Text)
        Call XUSE(fPCFVEN, "SHARE")
        ' Chooses the quote character for the locate expression: a name containing an apostrophe,
        ' such as O'NEIL, is wrapped in double quotes, and any other name in single quotes.
        Dim q As String = If(InStr(t1, "'") > 0, """", "'")
        ' A nonzero return is taken to mean a matching record was found and is now current.
        If sx_Locate("A_NAME = " & q & t1 & q, 0, 0) <> 0 Then

            Vend = sx_GetString("A_CODE")

        Else

            Vend = ""

        End If
        Call sx_Close()

        ' Passa para a lista com Cod

        sVendCode.Width = mWid1
        sVendCode.Text = Vend

        sVendCode.Refresh()

    End Function

    ''' <summary>
    ''' Deletes any earlier DBF and CDX at this path, then declares one field for each column that
    ''' xExtraiDados writes. The field sizes set how much of each value is kept.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        File.Delete(w_file & ".DBF")
        File.Delete(w_file & ".CDX")

        Dim i%, x%

        i% = 37

        x% = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, i%)

        Call sx_CreateField("TIPO", "C", 1, 0)
        Call sx_CreateField("DOCTP", "C", 1, 0)
        Call sx_CreateField("STOCK_TP", "C", 1, 0)
        Call sx_CreateField("PRODUTO", "C", 12, 0)
        Call sx_CreateField("FAMILIA", "C", 12, 0)
        Call sx_CreateField("DESC1", "C", 35, 0)
        Call sx_CreateField("DESC2", "C", 35, 0)
        Call sx_CreateField("DESC3", "C", 35, 0)
        Call sx_CreateField("DESC4", "C", 35, 0)

        Call sx_CreateField("CLIENTE", "C", 8, 0)
        Call sx_CreateField("NOME", "C", 40, 0)
        Call sx_CreateField("NUMERO", "C", 8, 0)
        Call sx_CreateField("DATA", "D", 8, 0)
        ' Holds the month as year, slash, two-digit month, which fits exactly in 7 characters.
        Call sx_CreateField("MES", "C", 7, 0)
        Call sx_CreateField("SIT", "C", 1, 0)
        Call sx_CreateField("VEND", "C", 4, 0)
        Call sx_CreateField("OPER", "C", 4, 0)
        Call sx_CreateField("TERMID", "C", 2, 0)
        Call sx_CreateField("DEPT", "C", 2, 0)
        Call sx_CreateField("CLASSE", "C", 1, 0)

        ' Grupo e Obra 

        Call sx_CreateField("GRUPO", "C", 3, 0)
        Call sx_CreateField("OBRA", "C", 8, 0)
        Call sx_CreateField("REGIAO", "C", 4, 0)

        ' Valores em USD

        Call sx_CreateField("MOEDA", "C", 3, 0)
        ' CAMBIO and UNIT1 keep 5 decimals, while QUANT is a whole number (0 decimals).
        Call sx_CreateField("CAMBIO", "N", 12, 5)
        Call sx_CreateField("QUANT", "N", 12, 0)
        Call sx_CreateField("UNIT1", "N", 12, 5)
        Call sx_CreateField("DESCT1", "N", 6, 2)
        Call sx_CreateField("DESCT2", "N", 6, 2)
        Call sx_CreateField("DESCT3", "N", 6, 2)
        Call sx_CreateField("DESCT4", "N", 6, 2)
        Call sx_CreateField("UNIT2", "N", 12, 5)
        Call sx_CreateField("LIQ", "N", 12, 2)
        Call sx_CreateField("IVA", "N", 12, 2)

        Call sx_CreateField("CUSTO", "N", 12, 2)
        Call sx_CreateField("PESO", "N", 12, 5)
        Call sx_CreateField("PONTOS", "N", 8, 0)

        ' Builds the file from the fields declared above, so it must come after the last
        ' sx_CreateField call.
        Call sx_CreateExec()

        Call sx_Close()

    End Function

    ''' <summary>
    ''' Copies matching movement lines into the work table. It seeks the first movement on or after
    ''' the From date, then reads forward. For each line it prices the line with xCalcItem and
    ''' applies every filter; kept lines get the client name, product points and weight, and are
    ''' appended to the work table. Reading stops once a date passes the To date. Afterwards,
    ''' records whose family appears in sExclude are deleted and the table is packed.
    ''' </summary>
    Function xExtraiDados()

        btnPrint.Enabled = False
        ' Pass Date Control Value to Date Variables

        Dim mDateF, mDateT As String
        mDateF = Format(sDateFrom.Value, "yyyyMMdd")
        mDateT = Format(sDateTo.Value, "yyyyMMdd")

        ' sStatus 

        Dim mStat As Object = "", mDtp As Object = ""

        ' mStat collects one letter per ticked status box. The defaults (pending and closed) give
        ' "BC", and each record's status is later looked up in this string with InStr.
        If sOpen.Checked = True Then
            mStat = "A"
        End If
        If sPend.Checked = True Then
            mStat = mStat & "B"
        End If
        If sClosed.Checked = True Then
            mStat = mStat & "C"
        End If
        If sStatusX.Checked = True Then
            mStat = mStat & "X"
        End If
        If sAnulados.Checked = True Then
            mStat = mStat & "D"
        End If

        ' mDtp collects the accepted document-type letters in the same way. The default boxes give
        ' "FCD$C"; both credit boxes add "C", and the credit block further down tells them apart.
        If sInv.Checked = True Then
            mDtp = "F"
        End If

        If sGR.Checked = True Then
            mDtp = mDtp & "G"
        End If

        If sNC.Checked = True Then
            mDtp = mDtp & "C"
        End If


        If sND.Checked = True Then
            mDtp = mDtp & "D"
        End If

        If sVD.Checked = True Then
            mDtp = mDtp & "$"
        End If

        If sGT.Checked = True Then
            mDtp = mDtp & "T"
        End If
        If sNC_VD.Checked = True Then
            mDtp = mDtp & "C"
        End If
        Dim x

        Dim mRecCount, R, rCli, rPro, rTmp As Object

        Dim nLin As Integer

        ' Open Files

        R = XUSE(fPCFMOV, "SHARE")                 ' Abre o ficheiro de movimentos
        ' The seek below uses a yyyyMMdd string, so this order is searched by date.
        Call sx_SetOrder(sx_TagArea("PCFMOV5"))

        Dim mDateSeek As String = Format(sDateFrom.Value, "yyyyMMdd")


        mRecCount = sx_RecCount()
        ' Soft seek lets a missing exact date land on the next later key. For example, if the
        ' range starts on the 1st and the first movement is on the 3rd, the seek lands on the 3rd.
        ' Soft seek is switched off straight after, so later seeks are exact.
        Call sx_SetSoftSeek(-1)
        Call sx_Seek(mDateSeek)
        Call sx_SetSoftSeek(0)
        ' Stops if the seek ran past the end, or if the first record found is already after the To
        ' date. A blank date (leading space) skips the date test.
        If sx_Eof() = -1 OrElse (Mid(sx_GetString("A_DATE"), 1, 1) <> Space(1) AndAlso xx_GetDateString("A_DATE") > sDateTo.Value) Then
            Call sx_SetSoftSeek(0)
            MsgBox("Não existem transacções para essa data")
            Call sx_Close()
            ' Tells btnPrint_Click to stop, and enables the button again for another attempt.
            lCancel = True
            btnPrint.Enabled = True
            Exit Function
        End If

        lExtract.Visible = True                    ' Mostra Progresso da Extracção
        lExtract.Refresh()

        Dim j As Object
        j = 0
        ' The client and product tables are opened once here for lookups. The handles R, rCli,
        ' rPro and rTmp are kept so sx_Select can switch between the tables inside the loop.
        rCli = XUSE(fNORVALIA, "SHARE")
        Call sx_SetOrder(sx_TagArea("NORVALIA1"))
        rPro = XUSE(fPCFPRO, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFPRO1"))

        rTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)       ' Abre o ficheiro de trabalho
        Call sx_SetOrder(sx_TagArea("TmpCdx1"))
        ' Switches back to the movement table, because the loop reads whichever table is current.
        Call sx_Select(R)

        j = 0

        UltraProgressBar1.Visible = True                         ' Mostra Progresso da Extracção
        UltraProgressBar1.Maximum = 0
        ' The bar counts in blocks of 50 records; for example, 10,000 records give a maximum of
        ' 200, and the value goes up by one on every 50th record.
        UltraProgressBar1.Maximum = mRecCount / 50

        Do While sx_Eof() = 0
            ' Lets a click on Cancel be handled during the loop; lCancel is checked straight
            ' after.
            Application.DoEvents()

            If lCancel = True Then

                ' Closes every open table and leaves the work table partly filled. lCancel stays
                ' True, so btnPrint_Click exits without printing.
                Call sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function

            End If

            j = j + 1
            If j Mod 50 = 0 Then

                UltraProgressBar1.Value = j / 50

                UltraProgressBar1.Refresh()

            End If

            mType = sx_GetString("A_TYPE")
            mDocTp = sx_GetString("A_DOC_TP")
            mStockTp = sx_GetString("A_STOCK_TP")
            Dim prodCode = sx_GetString("A_PRODUCT")
            Dim prodDesc1 = sx_GetString("A_DESC_1")
            Dim prodDesc2 = sx_GetString("A_DESC_2")
            Dim prodDesc3 = sx_GetString("A_DESC_3")
            Dim prodDesc4 = sx_GetString("A_DESC_4")
            Dim cliCode = sx_GetString("A_CLIENT")
            mNumber = sx_GetString("A_NUMBER")

            Dim docDate As Date

            ' A date field whose first character is a space is treated as having no date and gets
            ' xNodate.
            If Mid(sx_GetString("A_DATE"), 1, 1) = Space(1) Then
                docDate = xNodate
            Else
                docDate = xx_GetDateString("A_DATE")
            End If

            mStatus = sx_GetString("A_STATUS")
            mVend = sx_GetString("A_VEND")
            Dim mOper = sx_GetString("A_OPER")
            mTermid = sx_GetString("A_TERMID")
            Dim mDept = sx_GetString("A_DEPT")
            Dim mClass = sx_GetString("A_CLASS")
            Dim mObra = sx_GetString("A_OBRA")
            Dim mRegiao = sx_GetString("A_REGION")


            mMoeda = sx_GetString("A_MOEDA")
            mCambio = sx_GetDouble("A_CAMBIO")

            mUnit = sx_GetDouble("A_UNIT")
            mQuant = sx_GetDouble("A_QUANT")
            ' Document type "C" has its quantity negated before pricing, so 5 becomes -5 and the
            ' line's value, weight and cost subtract from totals.
            If mDocTp = "C" Then
                mQuant = mQuant * -1
            End If

            mDesct1 = sx_GetDouble("A_DESCT")
            mDesct2 = sx_GetDouble("A_DESCT2")
            mDesct3 = sx_GetDouble("A_DESCT3")
            mDesct4 = sx_GetDouble("A_DESCT4")

            Dim mIvaTp = sx_GetString("A_IVA_TP")
            mTaxaIva = sx_GetDouble("A_IVA")

            mCusto = sx_GetDouble("A_CUSTOS")

            mGrupo = sx_GetString("A_GRUPO_P")

            Dim prodFam = Mid(prodCode, 1, sFamLen.Text)

            ' After this call, the code uses mLiq and mUnitAfterDiscount as this line's net value
            ' and discounted unit price.
            Call xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)

            ' Down type "2" applies A_DOWN as a percentage off the net value; for example, mLiq
            ' 200 with A_DOWN 10 gives 180.
            If sx_GetString("A_DOWN_TP") = "2" Then
                mLiq = mLiq * ((100 - sx_GetDouble("A_DOWN")) / 100)
            End If

            Dim lValid

            lValid = True

            ' This is a string comparison, so types "0" and "1" are rejected and "2" and above are
            ' kept.
            If mType < "2" Then
                lValid = False
            End If

            If lValid = True Then
                ' Lines with no product code and a zero quantity are dropped.
                If Trim(prodCode) = "" And mQuant = 0 Then
                    lValid = False
                End If
            End If

            ' Filtro por Cliente

            If lValid = True Then
                If sCliCode.Text = "" Then
                Else
                    ' The combo text is padded to the field's 8 characters before comparing; for
                    ' example, "C12" becomes "C12" followed by 5 spaces.
                    If cliCode <> Mid(sCliCode.Text & Space(8), 1, 8) Then
                        lValid = False
                    End If
                End If
            End If

            ' Filtro por Vendedor

            If lValid = True Then
                If sVendCode.Text = "" Then
                Else
                    ' Pads the text, then keeps only the first 4 characters to match the width of
                    ' the seller field.
                    If mVend <> Mid(sVendCode.Text & Space(35), 1, 4) Then
                        lValid = False
                    End If
                End If
            End If

            ' Filtro por Operador

            If lValid = True Then
                If sOper.Text = "" Then
                Else
                    ' The operator code is compared on 4 characters and the terminal code (below)
                    ' on 2.
                    If mOper <> Mid(sOper.Text & Space(6), 1, 4) Then
                        lValid = False
                    End If
                End If
            End If

            ' Filtro por Terminal

            If lValid = True Then
                If sTermid.Text = "" Then
                Else
                    If mTermid <> Mid(sTermid.Text & Space(6), 1, 2) Then
                        lValid = False
                    End If
                End If
            End If

            ' Filtro por Obra

            If sObra.Text <> "" Then
                ' This filter and the next two run even when an earlier test has already failed.
                ' They can only clear lValid, so the result is the same either way.
                If mObra <> Mid(sObra.Text & Space(8), 1, 8) Then
                    lValid = False
                End If
            End If

            ' Filtro por Grupo

            If sGrupo.Text <> "" Then
                If mGrupo <> Mid(sGrupo.Text & Space(3), 1, 3) Then
                    lValid = False
                End If
            End If


            ' Filtro por Família

            If sFam.EditText <> "" Then
                ' Compares the first sFamLen characters of the product code with the same number
                ' of characters from the chosen family.
                If prodFam <> Mid(sFam.EditText, 1, sFamLen.Text) Then
                    lValid = False
                End If
            End If

            ' Filtro por Tipo de Documento

            If lValid = True Then
                ' The record's status letter must appear in mStat, and its document type in mDtp.
                ' With no status boxes ticked, mStat is empty and every line is rejected.
                If InStr(mStat, mStatus) <= 0 Then
                    lValid = False
                Else
                    If InStr(mDtp, mDocTp) <= 0 Then
                        lValid = False
                    End If
                End If
            End If

            ' Credit lines are split by the client code 99999999. With only sNC ticked, credits
            ' for that code are dropped; with only sNC_VD ticked, only credits for that code are
            ' kept; with neither ticked, all credits are dropped. With both ticked, this block is
            ' skipped.
            If mDocTp = "C" Then
                If sNC.Checked = False Or sNC_VD.Checked = False Then
                    If sNC.Checked = True And sNC_VD.Checked = False Then
                        If cliCode = "99999999" Then
                            lValid = False
                        End If
                    ElseIf sNC.Checked = False And sNC_VD.Checked = True Then
                        If cliCode <> "99999999" Then
                            lValid = False
                        End If
                    ElseIf sNC.Checked = False And sNC_VD.Checked = False Then
                        lValid = False
                    End If
                End If
            End If

            ' Filtro por Tipo

            If sType.EditText <> "" Then

                ' Looks up the client to read its type. If the client is not found, x stays empty,
                ' so the line fails whenever a type is chosen.
                Call sx_Select(rCli)
                Call sx_Seek(cliCode)

                x = ""

                If sx_Eof() = 0 Then
                    x = Trim(sx_GetString("C_TYPE"))
                End If

                If sType.EditText <> x Then
                    lValid = False
                End If

            End If

            ' Filtro por Região

            If sRegion.EditText <> "" Then
                ' The region text is compared as it stands, with no padding or trimming.
                If sRegion.EditText <> mRegiao Then
                    lValid = False
                End If
            End If


            If lValid = True Then

                ' A second client seek fetches the name. When the client is found, cliCode becomes
                ' "code - name" and is written to both CLIENTE and NOME.
                Call sx_Select(rCli)
                Call sx_Seek(cliCode)

                Dim cliName

                cliName = ""

                If sx_Eof() = 0 Then

                    cliName = Trim(sx_GetString("C_NAME"))

                    cliCode = cliCode & " - " & cliName

                End If

                ' Ler Pontos e Pesos

                Dim mPonto, mPeso, mPesoTot As Double

                mPeso = 0
                mPonto = 0

                If Trim(prodCode) <> "" Then

                    Call sx_Select(rPro)
                    Call sx_Seek(prodCode)

                    If sx_Eof() = 0 Then

                        mPonto = sx_GetDouble("P_PONTOS")

                        ' Only products with P_CABO "S" carry weight, taken as P_WEIGHT divided by
                        ' 100. For example, P_WEIGHT 250 gives 2.5 per unit, and a quantity of 4
                        ' then gives 10.
                        If sx_GetString("P_CABO") = "S" Then

                            mPeso = sx_GetDouble("P_WEIGHT") / 100
                        Else
                            mPeso = 0
                        End If

                    Else
                        mPeso = 0
                        mPonto = 0

                    End If

                End If

                ' The total weight takes the sign of the quantity, so credits reduce the weight
                ' totals.
                mPesoTot = mQuant * mPeso

                ' Switches to the work table and appends an empty record, which the Put calls
                ' below fill in.
                Call sx_Select(rTmp)
                Call sx_AppendBlank()
                Call sx_PutString("TIPO", mType)

                Call sx_PutString("DOCTP", mDocTp)
                Call sx_PutString("STOCK_TP", mStockTp)
                Call sx_PutString("PRODUTO", prodCode)
                Call sx_PutString("FAMILIA", Mid(prodCode, 1, sFamLen.Text))

                Call sx_PutString("DESC1", prodDesc1)
                Call sx_PutString("DESC2", prodDesc2)
                Call sx_PutString("DESC3", prodDesc3)
                Call sx_PutString("DESC4", prodDesc4)
                Call sx_PutString("CLIENTE", cliCode)
                Call sx_PutString("NOME", cliCode)
                Call sx_PutString("NUMERO", mNumber)
                Call sx_PutDateString("DATA", docDate)

                Dim mMes As String

                ' Pads the month to two digits; for example, month 3 gives "/03" and month 11
                ' gives "/11".
                If docDate.Month < 10 Then
                    mMes = docDate.Year & "/0" & docDate.Month
                Else
                    mMes = docDate.Year & "/" & docDate.Month
                End If

                Call sx_PutString("MES", mMes)

                Call sx_PutString("SIT", mStatus)
                Call sx_PutString("VEND", mVend)
                Call sx_PutString("OPER", mOper)
                Call sx_PutString("TERMID", mTermid)
                Call sx_PutString("DEPT", mDept)
                Call sx_PutString("CLASSE", mClass)

                ' Grupo e Obra de Trabalho

                Call sx_PutString("GRUPO", mGrupo)
                Call sx_PutString("OBRA", mObra)
                Call sx_PutString("REGIAO", mRegiao)

                Call sx_PutString("MOEDA", mMoeda)
                Call sx_PutDouble("CAMBIO", mCambio)
                Call sx_PutDouble("QUANT", mQuant)
                Call sx_PutDouble("UNIT1", mUnit)
                Call sx_PutDouble("DESCT1", mDesct1)
                Call sx_PutDouble("DESCT2", mDesct2)
                Call sx_PutDouble("DESCT3", mDesct3)
                Call sx_PutDouble("DESCT4", mDesct4)
                Call sx_PutDouble("UNIT2", mUnitAfterDiscount)

                Call sx_PutDouble("LIQ", mLiq)
                ' CUSTO is written only when opRent is "S". Otherwise it keeps the value it had
                ' when the blank record was appended.
                If opRent = "S" Then
                    Call sx_PutDouble("CUSTO", mCusto * mQuant)
                End If

                Call sx_PutDouble("PESO", mPesoTot)
                Call sx_PutDouble("PONTOS", mPonto)

                ' Each kept line is committed as soon as it is written.
                Call sx_Commit()
                nLin = nLin + 1

            End If

            ' Ler prox registo
            Call sx_Select(R)
            Call sx_Skip(1)

            If sx_Eof() = 0 Then
                If Mid(sx_GetString("A_DATE"), 1, 1) = Space(1) Then
                    docDate = xNodate
                Else
                    docDate = xx_GetDateString("A_DATE")
                End If

                ' Once the next record's date passes the To date, the code jumps to the bottom and
                ' skips one more, so the loop sees end of file and stops. This relies on the date
                ' order set above.
                If docDate > sDateTo.Value Then
                    Call sx_GoBottom()
                    Call sx_Skip(1)
                End If
            End If

        Loop

        ' Closes the movement, client, product and work tables together.
        Call sx_CloseAll()

        Dim w_Socliente As String

        ' Retira as famílias excluídas

        w_Socliente = Trim(sExclude.Text)

        If Trim(w_Socliente) <> "" Then

            x = InStr(w_Socliente, ",") - 1
            If x < 0 Then
                x = Len(Trim(w_Socliente))
            End If

            Dim cliCode

            rTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)       ' Abre o ficheiro de trabalho
            Call sx_SetOrder(sx_TagArea("TmpCdx1"))
            Call sx_SetDeleted(-1)

            Call sx_GoTop()
            Do While sx_Eof() = 0
                cliCode = sx_GetString("FAMILIA")
                If InStr(w_Socliente, Mid(cliCode, 1, x)) > 0 Then
                    ' Elimina Registo
                    Call sx_Delete()
                End If

                Call sx_Skip(1)
            Loop
            Call sx_Close()

            ' The work table is reopened on its own and packed, which physically removes the
            ' records marked for deletion above.
            rTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)       ' Abre o ficheiro de trabalho
            Call sx_Pack()
            Call sx_Close()

        End If

        ' The bar is set to full at the end, because the counter only moves on every 50th record.
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

    End Function

    ''' <summary>
    ''' Switches the seller combo between modes. From narrow it widens to list names; from wide,
    ''' xPosVend turns the chosen name into a code and narrows it. The list is then reloaded to
    ''' match the new width.
    ''' </summary>
    Private Sub VendControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendControl.Click

        If sVendCode.Width = mWid1 Then
            VendControl.Location = New System.Drawing.Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            Call xPosVend()
        End If

        ' Carrega os Vendedores com Cod a mostrar 

        sVendCode.Items.Clear()

        Call XUSE(fPCFVEN, "SHARE")

        If sVendCode.Width = mWid1 Then

            Call sx_SetOrder(sx_TagArea("PCFVEN1"))
            Call sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_CODE"))
                Call sx_Skip(1)
            Loop
        Else
            ' The name list is read in whatever order is current after the table is opened,
            ' because no index is set on this path.
            Call sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_NAME"))
                Call sx_Skip(1)
            Loop

        End If

        Call sx_Close()

    End Sub
    ''' <summary>
    ''' Switches the client combo in the same way as the seller combo. Codes are listed in NORVALIA1
    ''' order and names in NORVALIA2 order, which is the same order xPosCli seeks by name.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click

        If sCliCode.Width = mWid1 Then

            sCliCode.Width = mWid2
            CliControl.Location = New System.Drawing.Point(mRig, mTop1)
        Else
            Call xPosCli()
            ' After the client is turned back into a code, focus moves on to the seller combo.
            sVendCode.Focus()
        End If

        ' Carrega os clientes com Cod a mostrar 

        sCliCode.Items.Clear()

        Call XUSE(fNORVALIA, "SHARE")

        If sCliCode.Width = mWid1 Then

            Call sx_SetOrder(sx_TagArea("NORVALIA1"))
            Call sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                Call sx_Skip(1)
            Loop

        Else
            Call sx_SetOrder(sx_TagArea("NORVALIA2"))
            Call sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                Call sx_Skip(1)
            Loop

        End If

        Call sx_Close()

    End Sub
    Private Sub sVendCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sVendCode.Enter

        ' If the client combo is still wide when the seller combo is entered, the chosen name is
        ' turned into a code first.
        If sCliCode.Width = mWid2 Then

            Call xPosCli()

        End If

    End Sub
    Private Sub btnPrint_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.GotFocus

        ' If the seller combo is still wide, the chosen name is turned into a code before Print is
        ' pressed, so the extraction filters on a code.
        If sVendCode.Width = mWid2 Then

            Call xPosVend()

        End If

    End Sub

    ''' <summary>
    ''' Index 1 fills sExclude with mBobId padded with 20 spaces and unticks the ND, VD and GT
    ''' boxes. Moving back to index 0 leaves these changes in place. The padding is removed by the
    ''' Trim in xExtraiDados.
    ''' </summary>
    Private Sub sTipo_ValueChanged(sender As Object, e As EventArgs) Handles sTipo.ValueChanged

        ' Pesos de Cobre

        If sTipo.CheckedIndex = 1 Then

            sExclude.Text = Trim(mBobId) & Space(20)

            sND.Checked = False
            sVD.Checked = False
            sGT.Checked = False

        End If

    End Sub

End Class
