' Copies the sales documents dated between sDateFrom and sDateTo from the invoice table into the
' table file named by w_file, writing one row for each nonzero tax base of each document. The
' invoice table is walked in date order from a soft seek on the start date and filtered by type
' and status, and the walk stops at the first date past the end. The function returns False when
' the range holds no documents and True after a full pass. When the operator cancels, it closes
' every open table and exits without setting a return value.
Imports System.Data.SqlClient
Imports Apollo.ApolloAPI
Imports C1.Win.C1FlexGrid

Partial Public Class PCFXPC_Transferencia_Contabilidade
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' w_file must name a table that has the T_ fields written below; it is opened exclusive, so
    ''' nothing else may hold it open during the run.
    ''' </summary>
    Function xPHCFacturas(ByRef w_file As String)
        Dim w_rectoq, m_cont As String
        Dim m_year, m_status, xStat, xTp, xDoc, w_fasttag, w_temptag As Object

        ' Leaves only the grid's header row and stops redrawing; each exit path below turns Redraw
        ' back on.
        Grid2.Rows.Count = 1
        Grid2.AllowEditing = False
        Grid2.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid2.FocusRect = FocusRectEnum.None
        Grid2.HighLight = HighLightEnum.Never
        Grid2.ShowCursor = False
        Grid2.Redraw = False

        m_cont = Format(sDateFrom.Value, "yyyyMMdd")
        w_rectoq = Format(sDateTo.Value, "yyyyMMdd")

        ' A document is kept only when its F_TYPE is one of F, C, D or $ and its F_STATUS is one
        ' of B, C, D or X; InStr gives a nonzero position on a match.
        xStat = "BCDX"
        xTp = "FCD$"

        'Facturas
        w_fasttag = xUse(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT3"))
        Dim sSeek As String
        Dim xRecCount, xRecTotal1, xRecTotal2
        ' The seek key is the start date as yyyyMMdd text, so the scan relies on tag PCFFCT3
        ' ordering records by invoice date in that form.
        sSeek = Format(sDateFrom.Value, "yyyyMMdd")
        xRecCount = sx_RecCount()
        ' Soft seek stops on the first key at or after the start date. Eof here means nothing is
        ' dated on or after it; a first key past the end date means nothing is in the range.
        sx_SetSoftSeek(True)
        sx_Seek(sSeek)
        If sx_Eof() = True OrElse xx_GetDateString("F_INV_DT") > CDate(sDateTo.Value) Then
            sx_SetSoftSeek(False)
            MsgBox("Não existem Vendas para essa data")
            sx_Close()
            Grid2.Redraw = True
            Return False
        End If
        sx_SetSoftSeek(False)

        lExtract.Visible = True
        UltraProgressBar1.Visible = True
        lExtract.Refresh()

        ' Opened only after the empty-range check, so the early return has just the invoice table
        ' to close.
        w_temptag = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)

        ' Makes the invoice table current again, since the loop reads from it.
        sx_Select(w_fasttag)
        Dim xCt As Object = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        ' The counter rises on every record scanned, kept or not, and the bar moves on every 50th;
        ' a table of 10,000 records gives a maximum of 200.
        UltraProgressBar1.Maximum = xRecCount / 50

        While sx_Eof() = False
            ' Lets pending UI events run, which gives lCancel the chance to change between
            ' records.
            Application.DoEvents()
            If lCancel Then
                sx_CloseAll()
                Grid2.Redraw = True
                UltraProgressBar1.Visible = False
                lExtract.Visible = False
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If
            xCt = xCt + 1
            If xCt Mod 50 = 0 Then
                UltraProgressBar1.Value = xCt / 50
                With UltraProgressBar1
                    .Refresh()
                End With
            End If

            mDocTp = sx_GetString("F_TYPE")
            mStatus = sx_GetString("F_STATUS")
            Dim mClient, mDate, mNet00, mIva As Object
            Dim mNowDate As Date
            If InStr(xTp, mDocTp) > 0 And InStr(xStat, mStatus) Then
                mType = sx_GetString("F_TYPE")
                mClient = sx_GetString("F_CLIENT")
                mNumber = sx_GetString("F_NUMBER")
                mDate = sx_GetString("F_INV_DT")
                mNowDate = xx_GetDateString("F_INV_DT")
                mLiq = sx_GetDouble("F_TOTLIQ")
                mIva = sx_GetDouble("F_IVA")
                mStockTp = sx_GetString("F_STOCK_TP")

                ' Turns the one-letter type into the document code written to T_DOC_TP; a C
                ' document with a stock type other than N or S gets "??".
                If mType = "F" Then
                    mDocTp = "1"
                ElseIf mType = "$" Then
                    mDocTp = "2"
                ElseIf mType = "D" Then
                    mDocTp = "9"
                ElseIf mType = "C" And mStockTp = "N" Then
                    mDocTp = "10"
                ElseIf mType = "C" And mStockTp = "S" Then
                    mDocTp = "11"
                Else
                    mDocTp = "??"
                End If
                ' Each tax amount is its base times the rate, rounded to cents; a 23 percent base
                ' of 100 gives 23.00.
                mIva05 = Round(sx_GetDouble("F_INCID05") * 0.05, 2)
                mIva12 = Round(sx_GetDouble("F_INCID12") * 0.12, 2)
                mIva20 = Round(sx_GetDouble("F_INCID20") * 0.2, 2)

                mIva06 = Round(sx_GetDouble("F_INCID06") * 0.06, 2)
                mIva13 = Round(sx_GetDouble("F_INCID13") * 0.13, 2)
                mIva21 = Round(sx_GetDouble("F_INCID21") * 0.21, 2)
                mIva23 = Round(sx_GetDouble("F_INCID23") * 0.23, 2)

                mNet00 = sx_GetDouble("F_INCID00")

                mNet05 = sx_GetDouble("F_INCID05")
                mNet12 = sx_GetDouble("F_INCID12")
                mNet20 = sx_GetDouble("F_INCID20")

                mNet06 = sx_GetDouble("F_INCID06")
                mNet13 = sx_GetDouble("F_INCID13")
                mNet21 = sx_GetDouble("F_INCID21")
                mNet23 = sx_GetDouble("F_INCID23")

                ' Status D zeroes every base, and rows are written only for nonzero bases, so such
                ' a document adds no rows.
                If mStatus = "D" Then
                    mIva05 = 0
                    mIva12 = 0
                    mIva20 = 0

                    mIva06 = 0
                    mIva13 = 0
                    mIva21 = 0
                    mIva23 = 0

                    mNet00 = 0

                    mNet05 = 0
                    mNet12 = 0
                    mNet20 = 0

                    mNet06 = 0
                    mNet13 = 0
                    mNet21 = 0
                    mNet23 = 0
                Else
                    ' Other statuses keep absolute values, so a base of -50 is written as 50.
                    mLiq = Math.Abs(mLiq)

                    mIva05 = Math.Abs(mIva05)
                    mIva12 = Math.Abs(mIva12)
                    mIva20 = Math.Abs(mIva20)

                    mIva06 = Math.Abs(mIva06)
                    mIva13 = Math.Abs(mIva13)
                    mIva21 = Math.Abs(mIva21)
                    mIva23 = Math.Abs(mIva23)

                    mNet00 = Math.Abs(mNet00)

                    mNet05 = Math.Abs(mNet05)
                    mNet12 = Math.Abs(mNet12)
                    mNet20 = Math.Abs(mNet20)

                    mNet06 = Math.Abs(mNet06)
                    mNet13 = Math.Abs(mNet13)
                    mNet21 = Math.Abs(mNet21)
                    mNet23 = Math.Abs(mNet23)
                End If

                m_year = m_year + 1
                m_cont = Mid(m_year, 2, 3)

                ' Appends go to the output table, so it must be current first.
                sx_Select(w_temptag)

                ' Each nonzero base becomes its own row, with T_TAXA 0, 1, 2 or 3 for the 0, 6, 13
                ' and 23 percent bases. A document with bases at 6 and 23 percent therefore gives
                ' two rows sharing date, type, number and client.
                If mNet00 <> 0 Then
                    sx_AppendBlank()
                    sx_PutString("T_DATE", Format(mNowDate, "yyyy-MM-dd"))
                    sx_PutString("T_DOC_TP", mDocTp)
                    ' Keeps characters 4 to 8 of the number, so "ABC12345XY" is stored as "12345".
                    sx_PutString("T_NUMBER", Mid(mNumber, 4, 5))
                    sx_PutString("T_CLIENT", mClient)
                    sx_PutDouble("T_LIQ", mNet00)
                    sx_PutString("T_TAXA", "0")
                    sx_PutString("T_MERC", "0")
                    sx_Commit()
                End If

                If mNet06 <> 0 Then
                    sx_AppendBlank()
                    sx_PutString("T_DATE", Format(mNowDate, "yyyy-MM-dd"))
                    sx_PutString("T_DOC_TP", mDocTp)
                    sx_PutString("T_NUMBER", Mid(mNumber, 4, 5))
                    sx_PutString("T_CLIENT", mClient)
                    sx_PutDouble("T_LIQ", mNet06)
                    sx_PutString("T_TAXA", "1")
                    sx_PutString("T_MERC", "0")
                    sx_Commit()
                End If

                If mNet13 <> 0 Then
                    sx_AppendBlank()
                    sx_PutString("T_DATE", Format(mNowDate, "yyyy-MM-dd"))
                    sx_PutString("T_DOC_TP", mDocTp)
                    sx_PutString("T_NUMBER", Mid(mNumber, 4, 5))
                    sx_PutString("T_CLIENT", mClient)
                    sx_PutDouble("T_LIQ", mNet13)
                    sx_PutString("T_TAXA", "2")
                    sx_PutString("T_MERC", "0")
                    sx_Commit()
                End If

                If mNet23 <> 0 Then
                    sx_AppendBlank()
                    sx_PutString("T_DATE", Format(mNowDate, "yyyy-MM-dd"))
                    sx_PutString("T_DOC_TP", mDocTp)
                    sx_PutString("T_NUMBER", Mid(mNumber, 4, 5))
                    sx_PutString("T_CLIENT", mClient)
                    sx_PutDouble("T_LIQ", mNet23)
                    sx_PutString("T_TAXA", "3")
                    sx_PutString("T_MERC", "0")
                    sx_Commit()
                End If


            End If
            ' The output table is still current after the appends, so the skip must go back to the
            ' invoice table.
            sx_Select(w_fasttag)
            sx_Skip(1)

            If sx_Eof() = False Then
                ' A date field that starts with a blank is read as xNodate rather than parsed.
                If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                    mNowDate = xNodate
                Else
                    mNowDate = xx_GetDateString("F_INV_DT")
                End If


                ' Records are in date order, so once a date passes the end date nothing after it
                ' is in range; going to the last record and skipping once more sets Eof and ends
                ' the loop.
                If mNowDate > CDate(sDateTo.Value) Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If

            End If
        End While

        sx_CloseAll()

        Grid2.Redraw = True
        ' The scale counts the whole table, so the bar is set to full here however far the range
        ' reached.
        UltraProgressBar1.Value = UltraProgressBar1.Maximum

        With UltraProgressBar1
            .Refresh()
        End With

        UltraProgressBar1.Visible = False
        lExtract.Visible = False
        Return True
    End Function
End Class
