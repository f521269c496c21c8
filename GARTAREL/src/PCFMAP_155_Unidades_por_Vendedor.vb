' Totals the units and net value sold by each salesperson for each product family over a date
' range, then splits each total into four quantity bands with a per-unit amount for each band. The
' print button runs the steps in order: xCriaTempFile builds an empty indexed temporary table,
' xExtraiDados fills it from the document header and line files, xCalculaComissoes writes the
' bands, and a CRPrint dialog shows the report. The temporary table's path lives in w_file, which
' every step reopens by name. The cancel flag lCancel is set by the cancel button and checked
' inside the extraction loop.
Imports Apollo.ApolloAPI
Imports Infragistics.Win.UltraWinSchedule
Imports System.Threading

Public Class PCFMAP_155_Unidades_por_Vendedor

    Dim w_file As String
    Dim mLoaded As Boolean = False
    ''' <summary>
    ''' Start and TotalTime time the extraction for the closing message box.
    ''' </summary>
    Dim Start, Finish, TotalTime As Double
    Dim t As Thread
    ''' <summary>
    ''' Read after each DoEvents in the extraction loop, so pressing cancel mid-run stops at the
    ''' next document.
    ''' </summary>
    Dim lCancel As Boolean = False

    Private Sub PCFMAP_155_Unidades_por_Vendedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        XUSE(Dranovik1.fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sVend.AllHeaderCaptions = "Cod;Vendedor"
        Dim nCount As Object = sx_RecCount()
        ' Sized to the vendor file's record count before the rows are added one per record in
        ' index order.
        sVend.MaxVisible = nCount
        sx_GoTop()

        Dim nRow As Object
        nRow = 0
        Do While sx_Eof() = 0
            sVend.AddRow()
            sVend.ItemText(nRow, 0) = sx_GetString("A_CODE")
            sVend.ItemText(nRow, 1) = sx_GetString("A_NAME")
            nRow = nRow + 1
            sx_Skip(1)
        Loop

        sx_Close()

        sInv.Checked = True
        sNC.Checked = True
        sPend.Checked = True
        sClosed.Checked = True
        ' Family codes are matched as substrings of this text against the first two characters of
        ' each product code.
        sFam.Text = "MT,SP"
        sReportNm.Text = "Comissões por Unidades Vendidas"

        ' The default range runs from the first of the current month to today.
        sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1)
        sDateTo.Value = Today

        Dranovik1.mMsg = "Mapa especial de Comissões por Quantidade Vendida para Pelrolio, Lda."
        Dranovik1.mMsg &= vbCrLf & vbCrLf & "Família MT: 0-4 = 0.00€; 5-6 = 125.00€; 7-9 = 150.00€;mais de 9 = 175.00€"
        Dranovik1.mMsg &= vbCrLf & vbCrLf & "Família SP: 0-4 = 0.00€; 5-6 = 100.00€; 7-9 = 120.00€;mais de 9 = 130.00€"
        Label3.Text = Dranovik1.mMsg
    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        lCancel = True
        Dispose()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        '------------------------------------------------------------------------------------------------------
        Me.Gauge2.Visible = True
        Dranovik1.mPrtFilter = ""
        Dranovik1.mRepName = Trim(sReportNm.Text)
        ' The same fixed name is reused on every run; xCriaTempFile deletes any earlier copy
        ' first.
        w_file = Dranovik1.mTempFolder & "T0000155"
        xCriaTempFile(w_file)
        ' The report is only opened when extraction returns True; an empty date range or a cancel
        ' ends here.
        If xExtraiDados() Then
            btnPrint.Enabled = False
            If Not lCancel Then
                'diz qual é o report
                Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCF155.rpt"

                'diz se há subReports
                Dranovik1.mSubRep = ""

                'diz qual é o sort
                Dranovik1.mPrtFilter = ""

                Dranovik1.mChangeSeq = True
                Dranovik1.mSelectedSort = ""
                Me.Cursor = Cursors.Default

                ' The form stays visible with the gauge shown when the report file is absent.
                If (Not System.IO.File.Exists(Dranovik1.mReport)) Then
                    MsgBox("O mapa " & Dranovik1.mReport & " não existe", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                Me.Hide()
                Dim f1 As New CRPrint
                Dim f As New CRPrint
                f.ShowDialog()
                f.Dispose()
                f1.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The ByRef parameter hides the form field of the same name, so the path passed in is the one
    ''' used.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String) As Object
        Dim w_fileTmp As String
        Dim n As Object

        ' The .DBF and its .CDX index are removed so the new table starts empty; File.Delete
        ' raises no error when the file is absent.
        System.IO.File.Delete(w_file & ".DBF")
        w_fileTmp = w_file & ".CDX"
        System.IO.File.Delete(w_fileTmp)

        Dim xFlags As Integer = 17
        '
        n = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, xFlags)

        ' VEND holds four characters, the same width as the "S/VE" placeholder and the padded
        ' vendor filter.
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("VENDNM", "C", 40, 0)
        sx_CreateField("FAM", "C", 5, 0)
        sx_CreateField("QUANT", "N", 5, 0)
        sx_CreateField("VALOR", "N", 12, 2)
        ' Each band n has a label Gn, a unit count Qn and a per-unit amount Cn, all filled later
        ' by xCalculaComissoes.
        sx_CreateField("G1", "C", 10, 0)
        sx_CreateField("Q1", "N", 8, 2)
        sx_CreateField("C1", "N", 8, 2)
        sx_CreateField("G2", "C", 10, 0)
        sx_CreateField("Q2", "N", 8, 2)
        sx_CreateField("C2", "N", 8, 2)
        sx_CreateField("G3", "C", 10, 0)
        sx_CreateField("Q3", "N", 8, 2)
        sx_CreateField("C3", "N", 8, 2)
        sx_CreateField("G4", "C", 10, 0)
        sx_CreateField("Q4", "N", 8, 2)
        sx_CreateField("C4", "N", 8, 2)
        sx_CreateExec()
        ' The table is reopened exclusively to build the TmpCdx1 tag on VEND+FAM, which
        ' xExtraiDados seeks on to find an existing total.
        sx_Close()

        '--------------------------------------------------------------------------------------------------
        '
        n = sx_Use(w_file, "Tmp", Dranovik1.OPEN_EXCLUSIVE, SDEFOX)
        '---------------------------------------------------------------------------------------------------
        '
        n = sx_IndexTag(w_fileTmp, "TmpCdx1", "VEND+FAM", 0, 0, "")
        '---------------------------------------------------------------------------------------------------
        sx_Close()
    End Function

    ''' <summary>
    ''' Returns True once the temporary table is filled and the bands are written. It returns False
    ''' when no header exists on or after the start date, and has no return value after a cancel.
    ''' </summary>
    Function xExtraiDados() As Object
        Dim mData1 As Date
        Dim wCliente As Object
        Dim wValor As Object
        Dim mDateFrom As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim mDateTo As String = Format(sDateTo.Value, "yyyyMMdd")
        Dim mCheckS As String = ""
        ' The status letters ("B" pending, "C" closed) and type letters ("F" invoice, "C" credit
        ' note) are tested with InStr. With both boxes of a pair cleared the string is empty,
        ' InStr gives 0, and every document is rejected.
        If sPend.Checked Then
            mCheckS = mCheckS & "B"
        End If
        If sClosed.Checked Then
            mCheckS = mCheckS & "C"
        End If
        Dim mCheckD As String = ""
        If sInv.Checked Then
            mCheckD = "F"
        End If
        If sNC.Checked Then
            mCheckD = mCheckD & "C"
        End If
        '
        Start = DateAndTime.Timer
        Dim w_f4 = XUSE(Dranovik1.fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT3"))
        Dim nTMP = sx_RecCount()
        ' Soft seek leaves the pointer on the next higher key when the exact date is absent, so a
        ' seek lands on the first header at or after that date.
        sx_SetSoftSeek(-1)
        sx_Seek(Format(sDateTo.Value, "yyyyMMdd"))
        Dim nTo
        If sx_Eof() = -1 Then
            nTo = sx_RecCount()
        Else
            nTo = sx_RecNo()
        End If
        ' Positions the header area on the first document of the range; the loop starts from here.
        sx_Seek(Format(sDateFrom.Value, "yyyyMMdd"))
        If (sx_Eof() = -1) Then
            sx_SetSoftSeek(0)
            MsgBox("Não existem transacções para essa data")
            sx_Close()
            Return False
        Else
            sx_SetSoftSeek(0)
            nTMP = CInt((nTMP - nTo) / 4)
        End If
        '
        Dim zX = XUSE(Dranovik1.fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        '
        Dim zX1 = XUSE(Dranovik1.fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOVA"))
        '
        Dim w2 = sx_Use(w_file, "Temp", Dranovik1.OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        '
        Dim i As Object
        Dim j As Object
        Dim nSel As Object
        ' When the first header found is already past the end date, the pointer is moved beyond
        ' the last record so the loop runs zero times.
        sx_Select(w_f4)
        If sx_Eof() = 0 Then
            Dim mData0 As Date
            If Trim(sx_GetString("F_INV_DT")) = "" Then
                mData0 = Dranovik1.mNodate
            Else
                mData0 = xx_GetDateString("F_INV_DT")
            End If
            If mData0 > CDate(sDateTo.Value) Then
                sx_GoBottom()
                sx_Skip(1)
            End If
        End If
        i = 0
        j = 0
        nSel = 0
        Gauge2.LinearGauges.Item("Default").Scales.Item("Default").Minimum = 0.0
        Gauge2.LinearGauges.Item("Default").Scales.Item("Default").Maximum = 50.0
        ' Documents are read in the date order of PCFFCT3. The loop stops at end of file, or
        ' earlier when a later date sends the pointer past the end.
        Do While sx_Eof() = 0
            System.Windows.Forms.Application.DoEvents()
            If lCancel Then
                sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                GoTo fn1
            End If
            i = i + 1
            j = j + 1
            ' The pointer moves every 10 documents on a 0–50 scale. For example, document 500
            ' shows 50, and document 510 shows 51 and then resets the counter so the pointer
            ' starts again.
            If i Mod 10 = 0 Then
                Gauge2.LinearGauges.Item("Default").Pointers.Item("Default").Value = CInt(i / 10)
                Gauge2.Refresh()
                If CInt(i / 10) > 50 Then
                    i = 0
                End If
            End If
            '
            Dranovik1.mDocTp = sx_GetString("F_TYPE")
            Dranovik1.mNumber = sx_GetString("F_NUMBER")
            Dim xZZ, w3, w1, w As Object
            mData1 = IIf(Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1), Dranovik1.mNodate, xx_GetDateString("F_INV_DT"))
            Dim mData As String = IIf(mData1.Month < 10, mData1.Year & "/0" & mData1.Month, mData1.Year & "/" & mData1.Month)
            Dranovik1.mStatus = sx_GetString("F_STATUS")
            Dranovik1.mVend = sx_GetString("F_VEND")
            wCliente = sx_GetString("F_CLIENT")
            ' Blank vendor codes are grouped under "S/VE" so they still get a total row.
            If Len(Trim(Dranovik1.mVend)) = 0 Then
                Dranovik1.mVend = "S/VE"
            End If
            xZZ = True
            ' A chosen vendor is compared as the first four characters of the trimmed text, padded
            ' with spaces. For example, "12" becomes "12  ".
            If sVend.EditText <> "" Then
                If Dranovik1.mVend <> Mid(Trim(sVend.EditText) & Space(4), 1, 4) Then
                    xZZ = False
                End If
            End If
            ' The type check decides first; the status check is reached only for an accepted type.
            If InStr(mCheckD, Dranovik1.mDocTp) <= 0 Then
                xZZ = False
            Else
                If InStr(mCheckS, Dranovik1.mStatus) <= 0 Then
                    xZZ = False
                End If
            End If
            ' This rejects a credit note whenever the credit-note box is clear, even if the type
            ' string allowed it. With the box ticked, a cash sale's credit note (client 99999999,
            ' as in PCFMAP_151 and PCFMAP_153) is still left out.
            If Dranovik1.mDocTp = "C" Then
                'nao emitir nota de crédito de VD (cliente = 99999999)
                If sNC.Checked Then
                    If wCliente = "99999999" Then
                        xZZ = False
                    End If
                Else
                    xZZ = False
                End If
            End If

            ' The header area is selected again here so the later skip works on it even when the
            ' lines are not read.
            sx_Select(w_f4)
            If xZZ = True Then
                sx_Select(zX1)
                ' PCFMOVA is number + type: only the sales lines (type "2") of the document, not a
                ' purchase that carries the same number.
                sx_Seek(Dranovik1.mNumber & "2")
                ' The loop ends when the number or type changes, or at end of file. A document
                ' with no matching lines adds nothing.
                Do While sx_GetString("A_NUMBER") = Dranovik1.mNumber And sx_GetString("A_TYPE") = "2" And sx_Eof() = 0
                    Dim aFam As String
                    aFam = Mid(sx_GetString("A_PRODUCT"), 1, 2)
                    If InStr(Trim(sFam.Text), aFam) > 0 Then
                        Dranovik1.mQuant = sx_GetDouble("A_QUANT")
                        ' Credit-note quantities are negated, so they reduce the vendor's family
                        ' total when added.
                        If Dranovik1.mDocTp = "C" Then
                            Dranovik1.mQuant = Dranovik1.mQuant * -1
                        End If
                        ' The line's net value, discounts taken off, signed as its quantity.
                        xCalcItem(Dranovik1.mQuant, sx_GetDouble("A_UNIT"), sx_GetDouble("A_DESCT"), sx_GetDouble("A_DESCT2"), sx_GetDouble("A_DESCT3"), sx_GetDouble("A_DESCT4"), sx_GetString("A_IVA_TP"), sx_GetDouble("A_IVA"), sx_GetString("A_MOEDA"), sx_GetDouble("A_CAMBIO"))
                        wValor = Dranovik1.mLiq
                        nSel = nSel + 1
                        sx_Select(w2)
                        ' The key is the vendor code followed by the two-character family,
                        ' matching the VEND+FAM tag.
                        sx_Seek(Dranovik1.mVend + aFam)
                        If sx_Found() = 0 Then
                            'se ainda não existir, faz o append
                            sx_Select(zX)
                            sx_Seek(Dranovik1.mVend)
                            If sx_Eof() = 0 Then
                                w3 = sx_GetString("A_NAME")
                            Else
                                ' The name text depends on the reason: a blank code, or a code
                                ' missing from the vendor file.
                                If Dranovik1.mVend = "S/VE" Then
                                    w3 = "SEM CÓDIGO DE VENDEDOR"
                                Else
                                    w3 = "DESCONHECIDO"
                                End If
                            End If
                            sx_Select(w2)
                            sx_AppendBlank()
                            sx_PutString("VEND", Dranovik1.mVend)
                            sx_PutString("VENDNM", w3)
                            sx_PutString("FAM", aFam)
                            sx_PutDouble("VALOR", wValor)
                            sx_PutDouble("QUANT", Dranovik1.mQuant)
                            sx_Commit()
                        Else
                            'se já existir actualiza acumulador com valor da linha
                            w1 = sx_GetDouble("QUANT")
                            ' Both quantity and value are added to the running row. A net-negative
                            ' total can therefore appear when credit notes outweigh sales.
                            w = sx_GetDouble("VALOR")
                            sx_PutDouble("VALOR", wValor + w)
                            sx_PutDouble("QUANT", Dranovik1.mQuant + w1)
                            sx_Commit()
                        End If
                    End If
                    sx_Select(zX1)
                    sx_Skip(1)
                Loop
            End If
            '
            sx_Select(w_f4)
            ' After each document, a next header dated after the end date ends the loop the same
            ' way as before the first pass.
            sx_Skip(1)
            If sx_Eof() = 0 Then
                Dim mData4 As Date
                If Trim(sx_GetString("F_INV_DT")) = "" Then
                    mData4 = Dranovik1.mNodate
                Else
                    mData4 = xx_GetDateString("F_INV_DT")
                End If
                If mData4 > CDate(sDateTo.Value) Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        Loop
        ' All areas are closed before xCalculaComissoes, because it reopens the temporary table
        ' exclusively.
        sx_CloseAll()
        xCalculaComissoes()
        TotalTime = DateAndTime.Timer - Start
        ' j counts the headers read; nSel counts the document lines that were added to the totals.
        MsgBox("Analisou " & j & " registos, seleccionou " & nSel & " registos em " & Round(TotalTime, 2) & " segundos")
        Return True
fn1:
    End Function

    ''' <summary>
    ''' Runs after xExtraiDados and rewrites every row of the temporary table in place.
    ''' </summary>
    Function xCalculaComissoes() As Object
        Dim x As Object
        '
        ' seleciona ficheiro temporario por vendedor por família
        '
        x = sx_Use(w_file, "Temp", Dranovik1.OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        ' Rebuilds the tag after the appends and updates made during extraction.
        sx_Reindex()
        '
        sx_GoTop()
        Dim w_fam
        Dim w_Quant
        Do While sx_Eof() = 0
            w_fam = sx_GetString("FAM")
            w_Quant = sx_GetDouble("QUANT")
            '
            sx_PutString("G1", "0-4")
            sx_PutString("G2", "5-6")
            sx_PutString("G3", "7-9")
            sx_PutString("G4", "+ de 9")
            ' Only "MT" gets the first set of amounts; every other family gets the second set.
            ' These match the amounts listed in Label3.
            If Trim(w_fam) = "MT" Then
                sx_PutDouble("C1", 0.0)
                sx_PutDouble("C2", 125.0)
                sx_PutDouble("C3", 150.0)
                sx_PutDouble("C4", 175.0)
            Else
                sx_PutDouble("C1", 0.0)
                sx_PutDouble("C2", 100.0)
                sx_PutDouble("C3", 120.0)
                sx_PutDouble("C4", 130.0)
            End If
            ' Whole-unit totals fall into one of the four cases below. For example, 12 gives Q1=4,
            ' Q2=2, Q3=3, Q4=3; 8 gives 4, 2, 2, 0; 5 gives 4, 1, 0, 0; 3 gives 3, 0, 0, 0.
            If w_Quant > 9 Then
                sx_PutDouble("Q4", w_Quant - 9)
                sx_PutDouble("Q3", 3.0)
                sx_PutDouble("Q2", 2.0)
                sx_PutDouble("Q1", 4.0)
            End If
            If w_Quant > 6 And w_Quant < 10 Then
                sx_PutDouble("Q4", 0.0)
                sx_PutDouble("Q3", w_Quant - 6)
                sx_PutDouble("Q2", 2.0)
                sx_PutDouble("Q1", 4.0)
            End If
            If w_Quant > 4 And w_Quant < 7 Then
                sx_PutDouble("Q4", 0.0)
                sx_PutDouble("Q3", 0.0)
                sx_PutDouble("Q2", w_Quant - 4)
                sx_PutDouble("Q1", 4.0)
            End If
            ' Zero and negative totals also land here, so Q1 holds the total as it stands.
            If w_Quant < 5 Then
                sx_PutDouble("Q4", 0.0)
                sx_PutDouble("Q3", 0.0)
                sx_PutDouble("Q2", 0.0)
                sx_PutDouble("Q1", w_Quant)
            End If

            sx_Skip(1)
        Loop
        sx_CloseAll()
    End Function
End Class
