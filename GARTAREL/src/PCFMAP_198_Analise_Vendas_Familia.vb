' Builds a three-year, per-family comparison of sales and cost and hands it to a Crystal report.
' Load fills the client, vendor, family-length and year pickers. Print rebuilds an indexed
' temporary DBF with xCriaTempFile, fills it with xExtraiDados, then shows the report through
' CRPrint. xExtraiDados scans movement lines, keeps those that pass the date, client, vendor and
' status filters, and adds their net value and cost into one row per family. The client and vendor
' combos switch between code mode (width mWid1) and name mode (width mWid2); xPosCli and xPosVend
' turn a chosen name back into a code before the extraction reads it.
Option Explicit On

Imports System.IO
Imports System.Math
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Office.Interop
Imports Apollo.ApolloAPI
Imports PCFNavigator
Imports MathLib
Imports EncodeDecode
Imports ExcelLibrary

Public Class PCFMAP_198_Analise_Vendas_Familia
    ''' <summary>
    ''' The combo width doubles as the mode flag: mWid1 means the combo holds codes and mWid2 means
    ''' it lists names. mTop1/mTop2 and mLef/mRig place the toggle buttons.
    ''' </summary>
    Dim mWid1 As Integer = 104
    Dim mWid2 As Integer = 312
    Dim mTop1 As Integer = 112
    Dim mTop2 As Integer = 136
    Dim mLef As Integer = 504
    Dim mRig As Integer = 710

    ''' <summary>
    ''' These labels are written into the ANO3, ANO2 and ANO1 columns, newest year first, and
    ''' sAno_ValueChanged rewrites them.
    ''' </summary>
    Dim mAno1 As Object = Today.Year
    Dim mAno2 As Object = Today.Year - 1
    Dim mAno3 As Object = Today.Year - 2

    ''' <summary>
    ''' Set by Cancel and polled inside the extraction loop, which calls DoEvents so the click can
    ''' run mid-scan.
    ''' </summary>
    Dim lCancel As Boolean = False
    Dim w_file As String

    Private Sub PCFMAP_198_Analise_Vendas_Familia_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        sAno.Value = Today.Year
        sMapType.CheckedIndex = 0

        Label6.Text = "Esta opção executa uma análise exaustiva das vendas e rentabilidades dos últimos três anos e apresenta um estudo comparativo (por família de produtos) sobre a evolução desses parêmetros." _
            + vbCrLf + vbCrLf _
            + "O relatório pode cobrir iguais períodos dos três últimos anos ou então considerar dados para anos completos (1 Janeiro a 31 de Dezembro)."

        sCliCode.Items.Clear()

        ' The client combo starts in code mode, filled with C_CLIENT values in NORVALIA1 order.
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        Loop
        sx_Close()

        sVendCode.Items.Clear()

        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        Loop
        sx_Close()

        sLen.Items.Clear()
        ' Prefix lengths stop at 5 because the FAMILIA column and its padded key are 5 characters
        ' wide.
        sLen.Items.Add(1)
        sLen.Items.Add(2)
        sLen.Items.Add(3)
        sLen.Items.Add(4)
        sLen.Items.Add(5)
        sLen.Value = mClassLen

        sDate.Text = Today

        sCliCode.Width = mWid1
        sVendCode.Width = mWid1

        sMapName.Text = "Vendas por Família (entre 1 Jan e a data corrente)"

        sAno.Items.Clear()
        ' Offers the current year and the four years before it.
        sAno.Items.Add(Today.Year)
        sAno.Items.Add(Today.Year - 1)
        sAno.Items.Add(Today.Year - 2)
        sAno.Items.Add(Today.Year - 3)
        sAno.Items.Add(Today.Year - 4)
        sAno.Value = Today.Year

        Gauge2.Visible = False

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

        lCancel = True
        ' If an extraction is running, its next DoEvents check sees lCancel, closes all tables and
        ' leaves.
        Me.Dispose()

    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click

        Gauge2.Visible = True

        btnPrint.Enabled = False

        ' Both combos return to code width so that later mode tests read them as code mode.
        sCliCode.Width = mWid1
        sVendCode.Width = mWid1
        Refresh()

        mPrtFilter = ""
        mRepName = sMapName.Text
        '
        w_file = mTempFolder + "T0000ANF"
        ' The temporary table is rebuilt on every print, so rows from an earlier run never add
        ' into this one.
        xCriaTempFile(w_file)
        '
        xExtraiDados()
        '
        If lCancel = True Then
            ' A cancelled extraction must not go on to open the report on partial data.
            Exit Sub
        End If
        '
        mReport = mPath8 + "CR_PCFANF.rpt"
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSelectedSort = "FAMILIA"

        Me.Cursor = Cursors.Default
        '
        If File.Exists(mReport) = False Then
            ' Checked only after extraction, so the temporary table is already built when a
            ' missing report stops the print.
            MsgBox("O mapa " + mReport + " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If
        '
        Dim _Form As CRPrint
        _Form = New CRPrint
        _Form.ShowDialog()
        _Form.Dispose()
        Me.Dispose()

    End Sub

    Function xPosCli()
        ' Resolves the typed or picked client name to its code. The name is padded or cut to 35
        ' characters to match the NORVALIA2 seek key.
        CliControl.Location = New System.Drawing.Point(mLef, mTop1)
        sCliCode.Width = mWid1
        '
        Dim lCliName As String
        lCliName = sCliCode.Text

        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))

        sx_Seek(Mid(lCliName + Space(35), 1, 35))
        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()
        '
        sCliCode.Text = mCliCode
        sCliCode.Refresh()

    End Function

    Function xPosVend()

        VendControl.Location = New System.Drawing.Point(mLef, mTop2)
        '
        Dim lVendName As String
        Dim lVendCode As String
        '
        lVendName = Trim(sVendCode.Text)
        '
        XUSE(fPCFVEN, "SHARE")
        ' A name that contains an apostrophe is wrapped in double quotes so the locate expression
        ' still parses. For example, O'Neil becomes A_NAME = "O'Neil".
        Dim lQuote As String = If(InStr(lVendName, "'") > 0, """", "'")
        If sx_Locate("A_NAME = " + lQuote + lVendName + lQuote, 0, 0) Then
            lVendCode = sx_GetString("A_CODE")
        Else
            ' When no vendor matches, the code becomes empty, and an empty vendor box means no
            ' vendor filter.
            lVendCode = ""
        End If
        sx_Close()
        '
        sVendCode.Width = mWid1
        sVendCode.Text = lVendCode
        sVendCode.Refresh()

    End Function

    Function xCriaTempFile(ByRef w_file As String)

        Dim result As Object
        '
        File.Delete(w_file + ".DBF")
        '
        Dim w_filecdx = w_file + ".CDX"
        ' Removes the old DBF and its CDX index before creating the new ones.
        File.Delete(w_filecdx)
        '
        Dim w_fields = 11
        ' Eleven fields: the family key and name, three 4-character year labels, and a sale and
        ' cost total for each year. The numeric fields have no decimal places.
        result = sx_CreateNew(w_file + ".DBF", "Tmp", SDEFOX, w_fields)
        sx_CreateField("FAMILIA", "C", 5, 0)
        sx_CreateField("FAM_NOME", "C", 25, 0)
        sx_CreateField("ANO1", "C", 4, 0)
        sx_CreateField("ANO2", "C", 4, 0)
        sx_CreateField("ANO3", "C", 4, 0)
        sx_CreateField("ANO1_VENDA", "N", 12, 0)
        sx_CreateField("ANO1_CUSTO", "N", 12, 0)
        sx_CreateField("ANO2_VENDA", "N", 12, 0)
        sx_CreateField("ANO2_CUSTO", "N", 12, 0)
        sx_CreateField("ANO3_VENDA", "N", 12, 0)
        sx_CreateField("ANO3_CUSTO", "N", 12, 0)
        sx_CreateExec()
        sx_Close()
        ' The table is reopened exclusively to build the FAMILIA tag that xExtraiDados uses to
        ' find an existing family row.
        result = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        result = sx_IndexTag(w_filecdx, "TmpCdx1", "FAMILIA", 0, 0, "")
        sx_Close()

    End Function


    Function xExtraiDados()
        '
        Dim lLastOp As Object
        Dim lFirstOpLast As Object
        Dim lLastOpLast As Object
        Dim lFirstOpLastLast As Object
        Dim lLastOpLastLast As Object
        Dim lAnalDate As Date
        ' Mode 0 ends each year at the chosen date. Mode 1 uses 31 December of the selected year,
        ' built as a day-first date string.
        If sMapType.CheckedIndex = 0 Then
            lAnalDate = sDate.Value
        Else
            lAnalDate = "31/12/" & CStr(sAno.Value)
        End If
        ' Each start is the analysis date moved back DayOfYear-1 days to 1 January. For 15/03/2024
        ' the three ranges are 20240101–20240315, 20230101–20230315 and 20220101–20220315, as DTOS
        ' strings compared with A_DATE.
        lLastOp = DateAdd(DateInterval.Day, (lAnalDate.DayOfYear * -1) + 1, lAnalDate)
        lLastOp = DTOS(DateAdd(DateInterval.Year, 0, lLastOp))
        lFirstOpLast = DTOS(DateAdd(DateInterval.Year, 0, lAnalDate))
        lLastOpLast = DateAdd(DateInterval.Day, (lAnalDate.DayOfYear * -1) + 1, lAnalDate)
        lLastOpLast = DTOS(DateAdd(DateInterval.Year, -1, lLastOpLast))
        lFirstOpLastLast = DTOS(DateAdd(DateInterval.Year, -1, lAnalDate))
        lLastOpLastLast = DateAdd(DateInterval.Day, (lAnalDate.DayOfYear * -1) + 1, lAnalDate)
        lLastOpLastLast = DTOS(DateAdd(DateInterval.Year, -2, lLastOpLastLast))
        Dim lFirstOpLastLastLast As Object
        lFirstOpLastLastLast = DTOS(DateAdd(DateInterval.Year, -2, lAnalDate))
        '
        Dim lFamLen
        ' Number of leading product-code characters that make up a family.
        lFamLen = Val(sLen.Text)

        Dim w_movcli As Object
        Dim w_fampos As Object

        'Open Source below
        w_movcli = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV5"))
        ' Opened exclusively and ordered on FAMILIA so sx_Seek can find the family's existing row.
        Dim w_temp5 = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))  ' Familia
        w_fampos = XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))

        '
        sx_Select(w_movcli)
        Dim w_contador = 0
        Dim w_contador2 = 1
        ' The gauge runs up to the full record count. The scan starts at the seek point, so the
        ' pointer is forced to the maximum once the scan ends.
        Dim w_last = sx_QueryRecCount()
        '
        Gauge2.LinearGauges("Default").Scales("Default").Minimum = 0
        Gauge2.LinearGauges("Default").Scales("Default").Maximum = w_last
        '
        sx_SetSoftSeek(-1)
        ' With soft seek on, a missed key stops at the next higher key instead of end of file. It
        ' is switched off again so the later family seeks report a miss as EOF.
        sx_Seek(lLastOpLastLast)
        sx_SetSoftSeek(0)
        '
        Dim dDateOpc As Object
        Dim lAnoM As Integer
        Dim w_ano_mes As String

        Do While sx_Eof() = 0
            dDateOpc = sx_GetString("A_DATE")
            lAnoM = Val(Mid(dDateOpc, 1, 4))
            w_ano_mes = Mid(dDateOpc, 1, 4) + "/" + Mid(dDateOpc, 5, 2)
            Label5.Text = "Analisando mês " + w_ano_mes
            Label5.Refresh()
            '---------------------------------------
            Dim a_product As String
            Dim familia As String
            a_product = sx_GetString("A_PRODUCT")
            ' The family key is the product prefix padded to 5 characters. With length 2, product
            ' AB123 gives "AB   ".
            familia = Mid(Mid(sx_GetString("A_PRODUCT"), 1, lFamLen) + Space(5), 1, 5)
            '
            Dim AnoTres As Double = 0
            Dim AnoDois As Double = 0
            Dim AnoUm As Double = 0
            Dim AnoTresCusto As Double = 0
            Dim AnoDoisCusto As Double = 0
            Dim AnoUmCusto As Double = 0
            '
            Do While Mid(sx_GetString("A_PRODUCT"), 1, lFamLen) = Mid(familia, 1, lFamLen) And sx_Eof() = 0
                ' The inner loop consumes one run of consecutive lines that share the family
                ' prefix. The outer loop then starts the next run from the record that broke it.
                dDateOpc = sx_GetString("A_DATE")
                mDocTp = sx_GetString("A_DOC_TP")
                Dim dAnoMes As String = Mid(dDateOpc, 1, 4) + "/" + Mid(dDateOpc, 5, 2)
                If dAnoMes <> w_ano_mes Then
                    w_ano_mes = dAnoMes
                    Label5.Text = "Analisando mês " + w_ano_mes
                    Label5.Refresh()
                End If
                Application.DoEvents()
                If lCancel = True Then
                    sx_CloseAll()
                    MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                    Exit Function
                End If
                '
                w_contador += 1
                ' The gauge is redrawn only every 1000 records.
                If w_contador Mod 1000 = 0 Then
                    Gauge2.LinearGauges("Default").Pointers("Default").Value = w_contador
                    Gauge2.Refresh()
                End If
                '
                If sx_GetString("A_TYPE") = "2" _
                    And (mDocTp = "F" Or mDocTp = "$" Or mDocTp = "C" Or mDocTp = "D") Then
                    '
                    Dim a_client As String
                    ' Only lines with A_TYPE 2 and document type F, $, C or D reach this point.
                    a_client = sx_GetString("A_CLIENT")
                    mVend = sx_GetString("A_VEND")
                    mStatus = sx_GetString("A_STATUS")
                    dDateOpc = sx_GetString("A_DATE")
                    lAnoM = Val(Mid(dDateOpc, 1, 4))
                    '
                    Dim lToUse As Boolean
                    ' Mode 0 keeps dates inside any of the three same-length ranges. Mode 1 keeps
                    ' any date whose year is the analysis year or one of the two before it.
                    If sMapType.CheckedIndex = 0 Then
                        If (dDateOpc >= lLastOp And dDateOpc <= lFirstOpLast) _
                            Or (dDateOpc >= lLastOpLast And dDateOpc <= lFirstOpLastLast) _
                            Or (dDateOpc >= lLastOpLastLast And dDateOpc <= lFirstOpLastLastLast) Then
                            lToUse = True
                        Else
                            lToUse = False
                        End If
                    ElseIf (lAnoM = lAnalDate.Year Or lAnoM = lAnalDate.Year - 1 Or lAnoM = lAnalDate.Year - 2) Then
                        lToUse = True
                    Else
                        lToUse = False
                    End If
                    '
                    If Trim(sCliCode.Text) <> "" _
                        AndAlso Trim(sCliCode.Text) <> (Trim(a_client)) Then
                        ' An empty client box means no client filter. Otherwise the trimmed code
                        ' must equal A_CLIENT.
                        lToUse = False
                    End If
                    '
                    If Trim(sVendCode.Text) <> "" _
                        AndAlso Trim(sVendCode.Text) <> Trim(mVend) Then
                        lToUse = False
                    End If
                    '
                    If InStr("BCX", mStatus) = 0 Then
                        ' Keeps statuses B, C and X. InStr returns 1 for an empty status, so a
                        ' blank status is also kept.
                        lToUse = False
                    End If
                    '
                    If lToUse = True Then
                        '
                        Dim mIvaTp As Object
                        ' Credit documents (C) flip the quantity so their value and cost subtract.
                        ' mLiq is zeroed before xCalcItem, and the value it holds afterwards is
                        ' taken as the line's net amount.
                        mMoeda = sx_GetString("A_MOEDA")
                        mCambio = sx_GetDouble("A_CAMBIO")
                        mUnit = sx_GetDouble("A_UNIT")
                        mQuant = sx_GetDouble("A_QUANT")
                        If mDocTp = "C" Then
                            mQuant = mQuant * -1
                        End If
                        mDesct1 = sx_GetDouble("A_DESCT")
                        mDesct2 = sx_GetDouble("A_DESCT2")
                        mDesct3 = sx_GetDouble("A_DESCT3")
                        mDesct4 = sx_GetDouble("A_DESCT4")
                        mIvaTp = sx_GetString("A_IVA_TP")
                        mTaxaIva = sx_GetDouble("A_IVA")
                        mCusto = sx_GetDouble("A_CUSTOS")
                        mLiq = 0
                        xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)
                        If sx_GetString("A_DOWN_TP") = "2" Then
                            ' With down-payment type 2 the net value is reduced by A_DOWN percent:
                            ' 200 with A_DOWN 5 becomes 190.
                            mLiq = mLiq * ((100 - sx_GetDouble("A_DOWN")) / 100)
                        End If
                        '
                        mCusto = mCusto * mQuant
                        ' A_CUSTOS is a unit cost scaled by the signed quantity, then booked to
                        ' the bucket for the line's year.
                        If lAnoM = lAnalDate.Year Then
                            AnoTres += mLiq
                            AnoTresCusto += mCusto
                        ElseIf lAnoM = lAnalDate.Year - 1 Then
                            AnoDois += mLiq
                            AnoDoisCusto += mCusto
                        ElseIf lAnoM = lAnalDate.Year - 2 Then
                            AnoUm += mLiq
                            AnoUmCusto += mCusto
                        End If
                    End If
                End If
                sx_Skip(1)
            Loop
            '
            Dim lOk As Boolean = True
            '
            If AnoUm = 0 And AnoDois = 0 And AnoTres = 0 Then
                ' A run whose three sale totals are all zero adds nothing, even when its costs are
                ' not zero.
                lOk = False
            End If

            If lOk = True Then
                sx_Select(w_fampos)
                ' A family missing from PCFFAM is stored as SEM NOME.
                sx_Seek(familia)
                Dim F_name As String
                If sx_Found() = -1 Then
                    F_name = sx_GetString("F_NAME")
                Else
                    F_name = "SEM NOME"
                End If
                sx_Select(w_temp5)
                sx_Seek(familia)
                Dim svsum1 As Double
                Dim svsum2 As Double
                Dim svsum3 As Double
                Dim scsum1 As Double
                Dim scsum2 As Double
                Dim scsum3 As Double
                ' A family can come back in a later run of the scan, so an existing row has its
                ' stored totals added to rather than being duplicated. EOF after the seek means
                ' there is no row yet.
                If sx_Eof() <> 0 Then
                    sx_AppendBlank()
                    sx_PutString("FAMILIA", familia)
                    sx_PutString("FAM_NOME", F_name)
                    ' ANO1 gets the oldest label (mAno3) and ANO3 the newest (mAno1), matching
                    ' AnoUm and AnoTres.
                    sx_PutString("ANO1", mAno3)
                    sx_PutString("ANO2", mAno2)
                    sx_PutString("ANO3", mAno1)
                    svsum1 = 0
                    svsum2 = 0
                    svsum3 = 0
                    scsum1 = 0
                    scsum2 = 0
                    scsum3 = 0
                Else
                    svsum1 = sx_GetDouble("ANO1_VENDA")
                    svsum2 = sx_GetDouble("ANO2_VENDA")
                    svsum3 = sx_GetDouble("ANO3_VENDA")
                    scsum1 = sx_GetDouble("ANO1_CUSTO")
                    scsum2 = sx_GetDouble("ANO2_CUSTO")
                    scsum3 = sx_GetDouble("ANO3_CUSTO")
                End If
                sx_PutDouble("ANO1_VENDA", svsum1 + AnoUm)
                sx_PutDouble("ANO2_VENDA", svsum2 + AnoDois)
                sx_PutDouble("ANO3_VENDA", svsum3 + AnoTres)
                '
                sx_PutDouble("ANO1_CUSTO", scsum1 + AnoUmCusto)
                sx_PutDouble("ANO2_CUSTO", scsum2 + AnoDoisCusto)
                sx_PutDouble("ANO3_CUSTO", scsum3 + AnoTresCusto)
                '
                sx_Select(w_movcli)
            End If
        Loop
        ' Closes every open table before the optional exclusion pass reopens the temporary file.
        sx_CloseAll()
        '
        Gauge2.LinearGauges("Default").Pointers("Default").Value = w_last
        Gauge2.Refresh()
        '
        Label5.Text = "Done"
        Label5.Refresh()
        '
        Dim lExcludeLine As String

        lExcludeLine = Trim(sExclude.Text)
        '
        If Trim(lExcludeLine) <> "" Then
            Dim lpos
            ' The prefix length is the length of the first comma-separated entry, or of the whole
            ' text when there is no comma. Every entry is assumed to be that long.
            lpos = InStr(lExcludeLine, ",") - 1
            If lpos < 0 Then
                lpos = Len(Trim(lExcludeLine))
            End If
            ' Exclusive use is needed here because the pack below rewrites the file.
            w_temp5 = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            sx_SetOrder(sx_TagArea("TmpCdx1"))  ' Familia
            '
            sx_SetDeleted(-1)
            ' Deleted records are hidden from the scan while it marks the excluded rows.
            sx_GoTop()
            Dim lFam As String
            Do While sx_Eof() = 0
                lFam = sx_GetString("FAMILIA")
                ' A row is removed when its first lpos characters occur anywhere in the exclusion
                ' text. With "AB,CD", lpos is 2, so family "CD   " matches at position 4.
                If InStr(lExcludeLine, Mid(lFam, 1, lpos)) > 0 Then
                    sx_Delete()
                End If
                sx_Skip(1)
            Loop
            sx_Close()
            w_temp5 = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            ' The marked rows are only flagged; packing removes them so the report never sees
            ' them.
            sx_Pack()
            sx_Close()
        End If
        ' Buttons are re-enabled only on a completed run; the cancel path leaves the function
        ' earlier.
        btnPrint.Enabled = True
        btnCancel.Enabled = True

    End Function

    Private Sub VendControl_Click(sender As Object, e As EventArgs) Handles VendControl.Click
        ' In code mode a click widens the combo and lists vendor names. In name mode it resolves
        ' the entry to a code with xPosVend, which resets the width, so the code list is loaded
        ' below.
        If sVendCode.Width = mWid1 Then
            VendControl.Location = New System.Drawing.Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            xPosVend()
        End If

        sVendCode.Items.Clear()

        XUSE(fPCFVEN, "SHARE")
        If sVendCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_CODE"))
                sx_Skip(1)
            Loop

        Else
            sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_NAME"))
                sx_Skip(1)
            Loop
        End If
        sx_Close()

    End Sub

    Private Sub CliControl_Click(sender As Object, e As EventArgs) Handles CliControl.Click
        '
        If sCliCode.Width = mWid1 Then
            ' The client toggle works the same way. Moving focus to the vendor combo after
            ' resolving does not resolve again, because the width is already back to mWid1.
            sCliCode.Width = mWid2
            CliControl.Location = New System.Drawing.Point(mRig, mTop1)
        Else
            xPosCli()
            sVendCode.Focus()
        End If

        sCliCode.Items.Clear()

        XUSE(fNORVALIA, "SHARE")
        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            Loop
        Else
            sx_SetOrder(sx_TagArea("NORVALIA2"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                sx_Skip(1)
            Loop
        End If
        sx_Close()

    End Sub

    Private Sub sVendCode_Enter(sender As Object, e As EventArgs) Handles sVendCode.Enter
        ' Leaving a client combo still in name mode converts its name to a code before the vendor
        ' is edited.
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
    End Sub

    Private Sub btnPrint_GotFocus(sender As Object, e As EventArgs) Handles btnPrint.GotFocus
        ' Ensures a vendor name is converted to a code before printing, since the extraction
        ' compares the box text with A_VEND.
        If sVendCode.Width = mWid2 Then
            xPosVend()
        End If
    End Sub

    Private Sub sMapType_ValueChanged(sender As Object, e As EventArgs) Handles sMapType.ValueChanged
        If sMapType.CheckedIndex = 0 Then
            sMapName.Text = "Vendas por Família (entre 1 Jan e a data corrente)"
        Else
            sMapName.Text = "Vendas por Família (entre 1 Jan e 31 Dez)"
        End If

        If sAno.Value = Nothing Then
            sAno.Value = Today.Year
        End If
        '
        If sMapType.CheckedIndex = 0 Then
            ' Mode 0 moves today into the selected year: today 15/03/2025 with 2023 selected gives
            ' 15/03/2023.
            sDate.Text = DateAdd(DateInterval.Year, CInt(sAno.Value) - Today.Year, Today)
        Else
            sDate.Value = CDate("31/12/" & CStr(sAno.Value))
        End If

    End Sub

    Private Sub sAno_ValueChanged(sender As Object, e As EventArgs) Handles sAno.ValueChanged

        ' Keeps the three column labels aligned with the selected year and recomputes the end date
        ' for the current mode.
        mAno1 = sAno.Value
        mAno2 = sAno.Value - 1
        mAno3 = sAno.Value - 2
        '
        If sMapType.CheckedIndex = 0 Then
            sDate.Text = DateAdd(DateInterval.Year, CInt(sAno.Value) - Today.Year, Today)
        Else
            sDate.Value = CDate("31/12/" & CStr(sAno.Value))
        End If


    End Sub
End Class
