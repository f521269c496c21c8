' Builds and prints a report that counts quotes per operator, month by month, for two chosen
' years. On load the form recreates a temporary table with one row per operator from PCFOPE and
' fills the year boxes with last year and this year. On Print, xExtraiDados writes the chosen
' years into every temporary row and reads PCFORC from January of the earlier year to the end of
' the file, adding one to the month column and yearly total that match each quote's operator, year
' and month. The temporary table is then handed to a Crystal Reports dialog through shared
' globals, and the form is disposed. A Cancel click is checked during extraction through DoEvents
' and the lCancel flag.
Imports System.IO
Imports C1.C1Excel
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic.Compatibility
Public Class PCFMAP_K35_Num_Orcamentos
    ''' <summary>
    ''' Base path of the temporary table, without extension; ".DBF" and ".CDX" are appended when it
    ''' is created.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' Set by Cancel. The extraction loop checks it, and Print checks it afterwards to skip the
    ''' report.
    ''' </summary>
    Dim lCancel As Boolean = False

    Private Sub PCFMAP_K35_Num_Orcamentos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        w_file = mTempFolder & "T0000K35"
        ' The table and its index are deleted and rebuilt each time the form loads.
        xCriaTempFile(w_file)
        sAno1.Text = DateAndTime.Year(Today) - 1
        sAno2.Text = DateAndTime.Year(Today)
        Dim fTmp As Object

        fTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        ' Zap clears the table so it holds only the operator rows appended below.
        sx_Zap()

        Dim fOpe As Object
        fOpe = XUSE(fPCFOPE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFOPE"))
        sx_GoTop()
        ' Adds one temporary row per PCFOPE record, in PCFOPE tag order, carrying the operator
        ' code and name.
        Do While sx_Eof = 0
            mOper = sx_GetString("O_OPER")             ' codigo do operador
            mOperName = sx_GetString("O_NAME")         ' Nome  do operador
            ' The current work area must switch to the temporary table to append, then back to
            ' PCFOPE before Skip, otherwise Skip would move through the wrong table.
            sx_Select(fTmp)
            sx_AppendBlank()
            sx_PutString("OPER", mOper)
            sx_PutString("OPER_NM", mOperName)
            sx_PutString("LAST_YR", sAno1.Text)
            sx_PutString("CURR_YR", sAno2.Text)
            sx_Select(fOpe)
            sx_Skip(1)
        Loop
        ' Every area is closed, so xExtraiDados has to reopen both source tables and the temporary
        ' one.
        sx_CloseAll()

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        mPrtFilter = ""
        mRepName = "Orçamentos por Operador"
        mReport = mPath8 & "CR_PCFK35.rpt"
        ' The report file is checked before extracting, so a missing file stops the work before
        ' any table is read.
        If Not File.Exists(mReport) Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If
        xExtraiDados()
        ' After a cancel the extraction has already closed all tables, so the report is not shown.
        If lCancel = True Then
            Exit Sub
        End If
        mSelectedSort = ""
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        Me.Cursor = System.Windows.Forms.Cursors.Default
        ' The globals set above are assigned before this dialog opens. The form is disposed once
        ' the dialog closes.
        Dim objCR As New CRPrint
        objCR.ShowDialog()
        objCR.Dispose()
        Me.Dispose()

    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        lCancel = True
        ' If clicked during extraction, the flag stays set for the loop to see on its next pass.
        Me.Dispose()
    End Sub
    Function xCriaTempFile(ByRef w_file As String)

        ' Any earlier copy of the table and its index is removed before sx_CreateNew builds them
        ' again.
        File.Delete(w_file & ".DBF")
        Dim w_cdx As String = w_file & ".CDX"
        File.Delete(w_cdx)
        ' Matches the thirty fields declared below.
        Dim w_size As Integer = 30
        Dim fTmp As Object
        fTmp = sx_CreateNew((w_file & ".DBF"), "Tmp", SDEFOX, CType(w_size, Short))
        sx_CreateField("OPER", "C", 4, 0)
        sx_CreateField("OPER_NM", "C", 40, 0)
        sx_CreateField("CURR_YR", "C", 4, 0)
        sx_CreateField("LAST_YR", "C", 4, 0)
        ' Columns ending in _C count quotes for the year in sAno2 (CURR_YR); columns ending in _L
        ' count them for sAno1 (LAST_YR). Each is a whole number up to five digits.
        sx_CreateField("M01_C", "N", 5, 0)
        sx_CreateField("M02_C", "N", 5, 0)
        sx_CreateField("M03_C", "N", 5, 0)
        sx_CreateField("M04_C", "N", 5, 0)
        sx_CreateField("M05_C", "N", 5, 0)
        sx_CreateField("M06_C", "N", 5, 0)
        sx_CreateField("M07_C", "N", 5, 0)
        sx_CreateField("M08_C", "N", 5, 0)
        sx_CreateField("M09_C", "N", 5, 0)
        sx_CreateField("M10_C", "N", 5, 0)
        sx_CreateField("M11_C", "N", 5, 0)
        sx_CreateField("M12_C", "N", 5, 0)
        sx_CreateField("M01_L", "N", 5, 0)
        sx_CreateField("M02_L", "N", 5, 0)
        sx_CreateField("M03_L", "N", 5, 0)
        sx_CreateField("M04_L", "N", 5, 0)
        sx_CreateField("M05_L", "N", 5, 0)
        sx_CreateField("M06_L", "N", 5, 0)
        sx_CreateField("M07_L", "N", 5, 0)
        sx_CreateField("M08_L", "N", 5, 0)
        sx_CreateField("M09_L", "N", 5, 0)
        sx_CreateField("M10_L", "N", 5, 0)
        sx_CreateField("M11_L", "N", 5, 0)
        sx_CreateField("M12_L", "N", 5, 0)
        sx_CreateField("CURR_TOT", "N", 5, 0)
        sx_CreateField("LAST_TOT", "N", 5, 0)

        sx_CreateExec()
        sx_Close()

        fTmp = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' TmpCdx1 is keyed on OPER so that xExtraiDados can seek an operator's row directly.
        sx_IndexTag(w_cdx, "TmpCdx1", "OPER", 0, 0, "")
        sx_Close()

    End Function
    Function xExtraiDados()
        Dim fOrc As Object
        Dim fIte As Object
        Dim fTmp As Object
        Dim lst_ord_dt As Object

        fOrc = XUSE(fPCFORC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFORC3"))
        fIte = XUSE(fPCFITE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFITE1"))

        fTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_GoTop()
        Do While sx_Eof = 0
            ' The years are written again here because the user may have changed the boxes after
            ' the form loaded.
            sx_PutString("LAST_YR", sAno1.Text)
            sx_PutString("CURR_YR", sAno2.Text)
            sx_Skip(1)
        Loop

        Dim counter As Object = 0
        Dim nTmp As Object = 0
        sx_Select(fOrc)
        sx_SetSoftSeek(-1)
        ' Soft seek is switched on only for this seek, so it stops at the first key at or after
        ' January 1 of the earlier chosen year instead of hitting end of file when no key matches exactly.
        sx_Seek(If(sAno1.Text < sAno2.Text, sAno1.Text, sAno2.Text) & "0101")
        sx_SetSoftSeek(0)
        ' The scan runs to end of file rather than stopping after the later year; records from
        ' other years are dropped by the year test below.
        Do While sx_Eof = 0
            ' Lets a Cancel click run in the middle of the loop.
            Application.DoEvents()
            If lCancel = True Then
                sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If
            mOper = sx_GetString("K_OPER")
            ' A leading space marks an empty date. It becomes 1900 so that the year test below
            ' rejects it.
            If Mid(sx_GetString("K_ORC_DT"), 1, 1) = Space(1) Then
                lst_ord_dt = #1/1/1900#
            Else
                lst_ord_dt = Dranovik4.xx_GetDateString("K_ORC_DT")
            End If
            ' The year is turned into a string so it can be compared with the text in the boxes.
            Dim nYr As Object = lst_ord_dt.Year.ToString
            If nYr = sAno1.Text Or nYr = sAno2.Text Then
                Dim nMon As Object = lst_ord_dt.Month

                Dim nVal As Object
                Dim nTotL As Object
                Dim nTotC As Object
                sx_Select(fTmp)
                ' This seek does not use soft seek, so an operator missing from the temporary
                ' table leaves it at end of file and the quote is not counted.
                sx_Seek(mOper)

                If sx_Eof = 0 Then

                    ' If both boxes hold the same year, this branch wins and counts go only to the
                    ' _L columns. For example, with sAno1 one year before sAno2, a quote from
                    ' March of the earlier year adds one to M03_L and to LAST_TOT.
                    If nYr = sAno1.Text Then
                        Select Case nMon
                            Case 1
                                nVal = sx_GetDouble("M01_L")
                                sx_PutDouble("M01_L", nVal + 1)
                            Case 2
                                nVal = sx_GetDouble("M02_L")
                                sx_PutDouble("M02_L", nVal + 1)
                            Case 3
                                nVal = sx_GetDouble("M03_L")
                                sx_PutDouble("M03_L", nVal + 1)
                            Case 4
                                nVal = sx_GetDouble("M04_L")
                                sx_PutDouble("M04_L", nVal + 1)
                            Case 5
                                nVal = sx_GetDouble("M05_L")
                                sx_PutDouble("M05_L", nVal + 1)
                            Case 6
                                nVal = sx_GetDouble("M06_L")
                                sx_PutDouble("M06_L", nVal + 1)
                            Case 7
                                nVal = sx_GetDouble("M07_L")
                                sx_PutDouble("M07_L", nVal + 1)
                            Case 8
                                nVal = sx_GetDouble("M08_L")
                                sx_PutDouble("M08_L", nVal + 1)
                            Case 9
                                nVal = sx_GetDouble("M09_L")
                                sx_PutDouble("M09_L", nVal + 1)
                            Case 10
                                nVal = sx_GetDouble("M10_L")
                                sx_PutDouble("M10_L", nVal + 1)
                            Case 11
                                nVal = sx_GetDouble("M11_L")
                                sx_PutDouble("M11_L", nVal + 1)
                            Case 12
                                nVal = sx_GetDouble("M12_L")
                                sx_PutDouble("M12_L", nVal + 1)
                        End Select
                        nTotL = sx_GetDouble("LAST_TOT")
                        sx_PutDouble("LAST_TOT", nTotL + 1)
                    Else
                        Select Case nMon
                            Case 1
                                nVal = sx_GetDouble("M01_C")
                                sx_PutDouble("M01_C", nVal + 1)
                            Case 2
                                nVal = sx_GetDouble("M02_C")
                                sx_PutDouble("M02_C", nVal + 1)
                            Case 3
                                nVal = sx_GetDouble("M03_C")
                                sx_PutDouble("M03_C", nVal + 1)
                            Case 4
                                nVal = sx_GetDouble("M04_C")
                                sx_PutDouble("M04_C", nVal + 1)
                            Case 5
                                nVal = sx_GetDouble("M05_C")
                                sx_PutDouble("M05_C", nVal + 1)
                            Case 6
                                nVal = sx_GetDouble("M06_C")
                                sx_PutDouble("M06_C", nVal + 1)
                            Case 7
                                nVal = sx_GetDouble("M07_C")
                                sx_PutDouble("M07_C", nVal + 1)
                            Case 8
                                nVal = sx_GetDouble("M08_C")
                                sx_PutDouble("M08_C", nVal + 1)
                            Case 9
                                nVal = sx_GetDouble("M09_C")
                                sx_PutDouble("M09_C", nVal + 1)
                            Case 10
                                nVal = sx_GetDouble("M10_C")
                                sx_PutDouble("M10_C", nVal + 1)
                            Case 11
                                nVal = sx_GetDouble("M11_C")
                                sx_PutDouble("M11_C", nVal + 1)
                            Case 12
                                nVal = sx_GetDouble("M12_C")
                                sx_PutDouble("M12_C", nVal + 1)
                        End Select
                        ' CURR_TOT rises once for each quote counted in a _C month column, so it
                        ' equals the sum of M01_C to M12_C.
                        nTotC = sx_GetDouble("CURR_TOT")
                        sx_PutDouble("CURR_TOT", nTotC + 1)
                    End If


                End If

            End If
            ' The current area returns to PCFORC before Skip so the scan moves on to the next
            ' quote.
            sx_Select(fOrc)
            sx_Skip(1)

        Loop
        ' Closing everything releases the exclusive lock on the temporary table before the report
        ' reads it.
        sx_CloseAll()

    End Function

End Class
