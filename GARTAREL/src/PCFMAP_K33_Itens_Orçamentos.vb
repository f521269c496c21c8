' Builds the "Itens de Orçamentos" report. The form collects filters for client, salesperson,
' works, number, status, date range and type, then copies the matching item records of fPCFITE
' into a temporary table that CRPrint shows through CR_PCFK33.rpt. The width of each combo is its
' mode: at mWid1 the combo holds codes, and at mWid2 it holds names. Before a print uses the
' filters, xPosCli and xPosVend turn a name back into its code. On each print, xCriaTempFile must
' run before xExtraiDados, because the extraction opens the file that creation has just rebuilt.
Option Strict Off
Option Explicit On 

Imports Apollo.ApolloAPI
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class PCFMAP_K33_Itens_Orçamentos

    ''' <summary>
    ''' mWid1 and mWid2 are the code and name widths of the two combos, and the other handlers test
    ''' these widths to know the mode. mTop1 and mTop2 are the vertical positions of the client and
    ''' salesperson toggle buttons. mLef and mRig are their horizontal positions in code mode and in
    ''' name mode.
    ''' </summary>
    Dim mWid1 As Integer = 104
    Dim mWid2 As Integer = 312
    Dim mTop1 As Integer = 80
    Dim mTop2 As Integer = 104
    Dim mLef As Integer = 208
    Dim mRig As Integer = 412
    ''' <summary>
    ''' Path of the work table without its extension. btnPrint_Click sets it, and xExtraiDados reads
    ''' it to open the table.
    ''' </summary>
    Dim w_file As String

    Private Sub PCFMAP_K33_Itens_Orçamentos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call xSetToolTips()

        ' carrega clientes 
        sCliCode.Items.Clear()

        ' At load, the combos list codes in NORVALIA1 and PCFVEN1 order, which is code mode.
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        End While
        sx_Close()

        ' carrega Vendedores
        sVendCode.Items.Clear()

        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        End While
        sx_Close()

        ' OBRAS
        XUSE(fPCFOBR, "SHARE")
        ' The works grid has two columns, code and name. The row index i has to follow AddRow one
        ' for one, so that ItemText(i, …) addresses the row just added.
        sObra.AllHeaderCaptions = "Cod;Nome"
        Dim x As Object
        x = sx_RecCount()
        sObra.MaxVisible = 10
        sx_GoTop()
        Dim i As Object
        i = 0
        While sx_Eof() = 0
            sObra.AddRow()
            sObra.ItemText(i, 0) = sx_GetString("O_OBRA")
            sObra.ItemText(i, 1) = sx_GetString("O_NAME")
            i = i + 1
            sx_Skip(1)
        End While
        sx_Close()
        ' Both combos start at code width, which puts them in code mode for the width-based
        ' toggles.
        sCliCode.Width = mWid1
        sVendCode.Width = mWid1

        ' The date range defaults to the first day of the current year through today.
        sDateFrom.Text = "1/1/" & Year(Today())

        sDateTo.Text = Today()
        ' Checked means only type "N" items are kept, as xExtraiDados applies it.
        sAlter.Checked = True
        ' Sitações
        SitA.Checked = True
        SitB.Checked = True
        SitC.Checked = True
        SitD.Checked = True
        SitX.Checked = True
    End Sub

    ''' <summary>
    ''' Turns a client name typed or picked in sCliCode into its code. It puts the combo and its
    ''' button back to code mode, seeks the name in the NORVALIA2 order and writes C_CLIENT back
    ''' into the combo.
    ''' </summary>
    Function xPosCli()

        CliControl.Location = New System.Drawing.Point(mLef, mTop1)
        sCliCode.Width = (mWid1)

        Dim mClient As String
        mClient = sCliCode.Text

        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        ' The key is padded and cut to exactly 35 characters. A short name like "ABC" is sought as
        ' "ABC" followed by 32 spaces.
        sx_Seek(Mid$(mClient & Space(35), 1, 35))
        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()

        sCliCode.Text = CStr(mCliCode)

        sCliCode.Refresh()

    End Function

    ''' <summary>
    ''' Turns a salesperson name into its code with a locate on A_NAME. When no record matches, the
    ''' combo is left empty, which means no salesperson filter.
    ''' </summary>
    Function xPosVend()

        VendControl.Location = New System.Drawing.Point(mLef, mTop2)

        Dim mVend As Object

        Dim mNam As String

        mNam = Trim(sVendCode.Text)

        ' A name with an apostrophe is wrapped in double quotes, so the apostrophe does not end
        ' the string in the locate expression.
        Dim mDelim As String = "'"
        If InStr(mNam, "'") > 0 Then mDelim = """"

        XUSE(fPCFVEN, "SHARE")
        If sx_Locate("A_NAME = " & mDelim & mNam & mDelim, 0, 0) <> 0 Then
            mVend = sx_GetString("A_CODE")
        Else
            mVend = ""
        End If
        sx_Close()

        sVendCode.Width = (mWid1)
        sVendCode.Text = CStr(mVend)
        sVendCode.Refresh()

    End Function

    ''' <summary>
    ''' btnPrint_GotFocus has already turned any names into codes. This handler reloads both combos
    ''' with codes and sets code width, so the text the filters compare against stays a code.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        ' carrega clientes 
        sCliCode.Items.Clear()

        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        End While
        sx_Close()

        ' carrega Vendedores
        sVendCode.Items.Clear()

        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        End While
        sx_Close()

        sCliCode.Width = (mWid1)
        sVendCode.Width = (mWid1)

        '####################################
        ' DO ALL PRINT EXPANSION HERE!
        '#####################################
        mPrtFilter = ""
        mRepName = "Itens de Orçamentos"
        ' The fixed name T0000K33 in the temp folder is deleted and rebuilt on every print.
        w_file = mTempFolder + "T0000K33"

        Call xCriaTempFile(w_file)

        Call xExtraiDados()

        ' These values are set before the CRPrint dialog opens, for that dialog to read.
        mSelectedSort = "CLIENTE"
        Me.Cursor = System.Windows.Forms.Cursors.Default
        mReport = mPath8 & "CR_PCFK33.rpt"
        mSubRep = ""
        mChangeSeq = True
        ' The report file is checked only after extraction, so the work table is built even when
        ' the report is missing.
        If File.Exists(mReport) = False Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If


        Dim form As CRPrint
        form = New CRPrint()
        form.ShowDialog()
        form.Dispose()

        ' The form disposes itself once the preview closes, so each opening allows one print.
        Me.Dispose()

    End Sub


    ''' <summary>
    ''' Deletes any earlier DBF and CDX under the given path, then defines and creates the work
    ''' table with one field per value that xExtraiDados writes.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        '
        ' Criação ou Abertura do Ficheiro de TRABALHO
        '
        File.Delete(w_file & ".DBF")
        File.Delete(w_file & ".CDX")

        Dim mCol1 As Object
        Dim mTmpLen As Integer

        ' 25 equals the number of sx_CreateField calls below, so keep the two in step when adding
        ' a field.
        mTmpLen = 25

        mCol1 = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, mTmpLen)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("STATUS", "C", 1, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("CLI_NAME", "C", 40, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("DATA", "D", 8, 0)
        ' Seven characters hold the "year/month" text built in xExtraiDados, with a four-digit
        ' year and a month of one or two digits.
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("FAMILIA", "C", 5, 0)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("DESC", "C", 40, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("OBRA", "C", 6, 0)
        sx_CreateField("QUANT", "N", 12, 0)
        sx_CreateField("UNIT", "N", 15, 5)
        sx_CreateField("MOEDA", "C", 3, 0)
        sx_CreateField("CAMBIO", "N", 12, 5)
        sx_CreateField("DESCT1", "N", 10, 2)
        sx_CreateField("DESCT2", "N", 10, 2)
        sx_CreateField("DESCT3", "N", 10, 2)
        sx_CreateField("DESCT4", "N", 10, 2)

        ' Filled from the result of xCalcItem, not from the source record.
        sx_CreateField("UNIT2", "N", 15, 5) ' unitário depois de descontos.

        sx_CreateField("CUSTO", "N", 15, 5)
        sx_CreateField("TOTALLIQ", "N", 12, 2)
        sx_CreateField("TOTALCUS", "N", 12, 2)
        sx_CreateField("TAXAIVA", "N", 2, 0)
        sx_CreateExec()
        sx_Close()

    End Function

    ''' <summary>
    ''' Walks every record of fPCFITE, skips records with a blank number, and tests each remaining
    ''' record against every form filter. A record that passes gets its client name from NORVALIA
    ''' and the values from xCalcItem, then is appended to the work table.
    ''' </summary>
    Function xExtraiDados()

        Dim mTIte As Object
        Dim mRecCount As Object
        Dim mC As Object
        Dim mTemp As Object

        Dim mDate As Date

        Dim mClient As Object
        Dim mTcli As Object
        Dim mPeriod As Object

        Dim mDescr As Object
        Dim mVend As Object
        Dim mObra As Object
        Dim mTaxaIvaTp As Object
        Dim mFlag As Object

        ' The three area handles let sx_Select switch between items, clients and the work table
        ' inside one loop.
        mTIte = XUSE(fPCFITE, "SHARE")
        sx_Query(mPrtFilter)
        mRecCount = sx_RecCount

        mTCli = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        mTemp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        ' Opening the other tables changed the current area, so the items area is selected again
        ' before the walk starts.
        sx_Select(mTIte)
        sx_GoTop()

        mC = 0

        UltraProgressBar1.Visible = (True)
        UltraProgressBar1.Maximum = 0
        ' The bar counts in blocks of 50 records. For 1,000 records the maximum is 20, and the
        ' value rises by one at records 50, 100 and so on.
        UltraProgressBar1.Maximum = mRecCount / 50

        While sx_Eof() = 0

            mC = mC + 1
            If mC Mod 50 = 0 Then
                UltraProgressBar1.Value = mC / 50
                UltraProgressBar1.Refresh()
            End If

            mNumber = sx_GetString("I_ORCAM")

            If Len(Trim(mNumber)) > 0 Then ' não imprime lixo

                mType = sx_GetString("I_TYPE")
                mStatus = sx_GetString("I_STATUS")

                mClient = sx_GetString("I_CLIENT")

                ' A date field starting with a space is treated as blank and gets 1901 instead.
                ' That date falls outside the default range, so such records show only when a
                ' number is searched.
                If Mid(sx_GetString("I_DATE"), 1, 1) = Space(1) Then
                    mDate = CDate("01/01/1901")
                Else
                    mDate = xx_GetDateString("I_DATE")
                End If

                mProduct = sx_GetString("I_PRODUCT")
                mDescr = sx_GetString("I_DESC_1")
                mVend = sx_GetString("I_VEND")
                mObra = sx_GetString("I_OBRA")
                mQuant = sx_GetDouble("I_QUANT")
                mUnit = sx_GetDouble("I_UNIT")

                mMoeda = sx_GetString("I_MOEDA")
                mCambio = sx_GetDouble("I_CAMBIO")
                mDesct1 = sx_GetDouble("I_DESCT")
                mDesct2 = sx_GetDouble("I_DESCT2")
                mDesct3 = sx_GetDouble("I_DESCT3")
                mDesct4 = sx_GetDouble("I_DESCT4")

                mCusto = sx_GetDouble("I_CUSTO")

                mTaxaIva = sx_GetInteger("I_IVA")
                mTaxaIvaTp = sx_GetString("I_IVA_TP")
                ' "s" marks the record as selected. Each test below can only set it to "n", so one
                ' failing filter is enough to drop the record.
                mFlag = "s"


                ' Procedimento  de filtro dos registos.
                ' Compara com todos os parametros e qualquer diferença
                ' determina a não seleção do orçamento.

                If mStatus = "A" And (SitA.Checked = False) Then mFlag = "n"
                If mStatus = "B" And (SitB.Checked = False) Then mFlag = "n"
                If mStatus = "C" And (SitC.Checked = False) Then mFlag = "n"
                If mStatus = "D" And (SitD.Checked = False) Then mFlag = "n"
                If mStatus = "X" And (SitX.Checked = False) Then mFlag = "n"

                If sOrcNum.Text <> "" Then
                    If mNumber <> sOrcNum.Text Then
                        mFlag = "n"
                    End If
                End If

                If sCliCode.Text <> "" Then
                    If mClient <> sCliCode.Text Then
                        mFlag = "n"
                    End If
                End If

                If sVendCode.Text <> "" Then
                    If mVend <> sVendCode.Text Then
                        mFlag = "n"
                    End If
                End If

                If sObra.EditText <> "" Then
                    If mObra <> sObra.EditText Then
                        mFlag = "n"
                    End If
                End If

                ' The date range applies only when no number is given. This matches
                ' sOrcNum_Change, which disables both date pickers while a number is typed.
                If Trim(sOrcNum.Text) = "" Then
                    ' Both ends of the range are inclusive.
                    If DTOS(mDate) < DTOS(sDateFrom.Value) Or DTOS(mDate) > DTOS(sDateTo.Value) Then
                        mFlag = "n"
                    End If
                End If

                If sAlter.Checked = True Then ' Exclui alternativos
                    If mType <> "N" Then mFlag = "n"
                End If

                If mFlag = "s" Then

                    ' The seek uses the NORVALIA1 order set when the table was opened, so it looks
                    ' up the client by code.
                    sx_Select(mTCli)
                    sx_Seek(mClient)
                    ' A client code missing from NORVALIA leaves the name blank rather than skipping
                    ' the line.
                    If sx_Eof() = 0 Then
                        mCliName = sx_GetString("C_NAME")
                    Else
                        mCliName = ""
                    End If

                    sx_Select(mTemp)
                    sx_AppendBlank()

                    sx_PutString("TIPO", mType)
                    sx_PutString("STATUS", mStatus)

                    sx_PutString("CLIENTE", mClient)

                    sx_PutString("CLI_NAME", mCliName)

                    sx_PutString("NUMERO", mNumber)

                    sx_PutDateString("DATA", mDate)
                    ' The month is not zero-padded, so month 3 gives the year followed by "/3".
                    mPeriod = CStr(mDate.Year) & "/" & CStr(mDate.Month)
                    sx_PutString("MES", mPeriod)

                    sx_PutString("PRODUTO", mProduct)
                    ' The family is the first mClassLen characters of the product code.
                    sx_PutString("FAMILIA", Mid$(mProduct, 1, mClassLen))

                    sx_PutString("DESC", mDescr)

                    sx_PutString("VEND", mVend)

                    sx_PutString("OBRA", mObra)

                    sx_PutDouble("QUANT", mQuant)
                    sx_PutDouble("UNIT", mUnit)

                    sx_PutDouble("DESCT1", mDesct1)
                    sx_PutDouble("DESCT2", mDesct2)
                    sx_PutDouble("DESCT3", mDesct3)
                    sx_PutDouble("DESCT4", mDesct4)

                    sx_PutString("MOEDA", mMoeda)
                    sx_PutDouble("CAMBIO", mCambio)

                    sx_PutDouble("CUSTO", mCusto)

                    sx_PutDouble("TAXAIVA", mTaxaIva)


                    ' xCalcItem returns its results through mUnitAfterDiscount and mLiq, which are
                    ' read right after the call.
                    Call xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mTaxaIvaTp, mTaxaIva, mMoeda, mCambio)

                    sx_PutDouble("UNIT2", mUnitAfterDiscount)

                    sx_PutDouble("TOTALLIQ", mLiq)
                    ' The cost total is quantity times unit cost. For example, 3 × 2.5 gives 7.5.
                    sx_PutDouble("TOTALCUS", mQuant * mCusto)

                End If

                ' The items area must be current again before sx_Skip, or the skip would move the
                ' cursor of another area.
                sx_Select(mTIte)

            End If
            sx_Skip(1)

        End While

        ' Closes all three tables, including the work table, so it is free when the report reads
        ' it.
        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

    End Function

    ''' <summary>
    ''' In code mode, a click widens the combo to name mode. In name mode, a click turns the chosen
    ''' name into its code through xPosVend. The list is then refilled to match the new width.
    ''' </summary>
    Private Sub VendControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendControl.Click

        If sVendCode.Width = (mWid1) Then
            VendControl.Location = New System.Drawing.Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            Call xPosVend()
        End If

        ' carrega Vendedores
        sVendCode.Items.Clear()

        XUSE(fPCFVEN, "SHARE")

        If sVendCode.Width = (mWid1) Then
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_CODE"))
                sx_Skip(1)
            End While
        Else
            ' No order is set here, so names are listed in the table's current order.
            sx_GoTop()
            While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_NAME"))
                sx_Skip(1)
            End While
        End If

        sx_Close()

    End Sub

    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click

        ' Same width-as-mode toggle as VendControl_Click. The names are listed in NORVALIA2 order,
        ' the same order xPosCli seeks in.
        If sCliCode.Width = (mWid1) Then
            sCliCode.Width = mWid2
            CliControl.Location = New System.Drawing.Point(mRig, mTop1)
        Else
            Call xPosCli()
            ' Focus moves on to the salesperson combo after the client code is restored.
            sVendCode.Focus()
        End If

        sCliCode.Items.Clear()

        XUSE(fNORVALIA, "SHARE")

        If sCliCode.Width = (mWid1) Then
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            End While
        Else
            sx_SetOrder(sx_TagArea("NORVALIA2"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                sx_Skip(1)
            End While
        End If

        sx_Close()

    End Sub

    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Leaving the client combo in name mode for the salesperson combo turns the client name into
    ''' its code first.
    ''' </summary>
    Private Sub sVendCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sVendCode.Enter

        If sCliCode.Width = mWid2 Then Call xPosCli()

    End Sub

    Private Sub btnPrint_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.GotFocus

        ' Converts a client or salesperson name back to its code before printing. Otherwise the
        ' name would be compared against I_CLIENT or I_VEND codes.
        If sCliCode.Width = mWid2 Then Call xPosCli()
        If sVendCode.Width = mWid2 Then Call xPosVend()

    End Sub

    ''' <summary>
    ''' Escape closes the form without printing.
    ''' </summary>
    Private Sub PCFMAP_K33_Itens_Orçamentos_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Sets help text for the client, salesperson and date fields. The two date pickers share one
    ''' text.
    ''' </summary>
    Function xSetToolTips()

        ' Mapa PCFK33.VFP
        Dim mTip1, mTip2 As Object
        Dim mTip5 As Object

        mTip1 = "Deixe em branco para todos os Clientes." & Chr(13) & Chr(10)
        mTip1 = mTip1 & "Se quiser a listagem para apenas um Cliente, entre o Código de Cliente." & Chr(13) & Chr(10)
        mTip1 = mTip1 & "Se não souber qual é o código de Cliente, use o botão ?" & Chr(13) & Chr(10)
        mTip1 = mTip1 & "e depois escolha um Cliente pelo nome."

        mTip2 = "Deixe em branco para todos os Vendedores." & Chr(13) & Chr(10)
        mTip2 = mTip2 & "Se quiser a listagem para apenas um Vendedor, entre o Código de Vendedor." & Chr(13) & Chr(10)
        mTip2 = mTip2 & "Se não souber qual é o código de Vendedor, use o botão ?" & Chr(13) & Chr(10)
        mTip2 = mTip2 & "e depois escolha um Vendedor pelo nome."


        mTip5 = "Apenas são impressos Orçamentos cuja data cai entre as" & Chr(13) & Chr(10)
        mTip5 = mTip5 & "datas indicadas nestes campos."

        ToolTip1.SetToolTip(Me.sCliCode, mTip1)
        ToolTip1.SetToolTip(Me.sVendCode, mTip2)
        ToolTip1.SetToolTip(Me.sDateFrom, mTip5)
        ToolTip1.SetToolTip(Me.sDateTo, mTip5)

    End Function

    ''' <summary>
    ''' Typing a number disables the date range, because xExtraiDados ignores the dates while a
    ''' number is given. Clearing the number enables the dates again.
    ''' </summary>
    Private Sub sOrcNum_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sOrcNum.Change
        If Trim(sOrcNum.Text) = "" Then
            sDateFrom.Enabled = True
            sDateTo.Enabled = True
        Else
            sDateFrom.Enabled = False
            sDateTo.Enabled = False
        End If
    End Sub
End Class
