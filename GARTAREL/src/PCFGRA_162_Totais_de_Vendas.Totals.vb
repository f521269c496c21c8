' Builds sales-value totals for the current year and the two years before it from the table opened
' through fPCFFCT, bucketed by month, quarter and year. Separate buckets keep only the part of
' each earlier year that falls after today's calendar date, and those two are averaged. With
' sTodos checked it scans the table by type index in four passes (types F, C, D and $), optionally
' limited to the client in sCliCode. Otherwise it scans by client index for mCliCode over types F,
' C, D, $ and X. All results stay in form-level arrays that are zeroed here first, so whatever
' displays them must run after this method.
Imports Apollo.ApolloAPI
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolBars


Partial Public Class PCFGRA_162_Totais_de_Vendas
    Inherits Form


    ''' <summary>
    ''' Sets no return value, so callers get Nothing; the results are left in the Mes, MMM, Tri,
    ''' QQQ, Tot1, TTT1 and TTT3 fields.
    ''' </summary>
    Public Function xCalcFaturas()
        Dim xCount
        Dim xType, xClient
        Dim xXX, xMonth, xQuarter

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' Index 0 to 11 is the month. Mes3, Mes2 and Mes1 receive this year, last year and two
        ' years ago. MMM2 and MMM1 receive only the part of those earlier years after today's
        ' date. MMM3 is later set to their average.
        For xc As Integer = 0 To 11
            Mes1(xc) = 0
            Mes2(xc) = 0
            Mes3(xc) = 0
            MMM1(xc) = 0
            MMM2(xc) = 0
            MMM3(xc) = 0
        Next

        ' Same layout as the monthly arrays, with index 0 to 3 as the quarter.
        For xc As Integer = 0 To 3
            Tri1(xc) = 0
            Tri2(xc) = 0
            Tri3(xc) = 0
            QQQ1(xc) = 0
            QQQ2(xc) = 0
            QQQ3(xc) = 0
        Next

        ' Tot1(2), Tot1(1) and Tot1(0) hold the full-year totals for this year, last year and two
        ' years ago. TTT1(1) and TTT1(0) hold the partial-year totals, and TTT3 holds their
        ' average.
        Tot1(0) = 0
        Tot1(1) = 0
        Tot1(2) = 0
        TTT1(0) = 0
        TTT1(1) = 0
        TTT3 = 0

        If sTodos.Checked Then : mFunction = "All"
            ' xCount limits label repaints. Starting from 0, it reaches 51 after 51 records, so
            ' the 52nd record repaints the label and resets the count. The C, D and $ loops read
            ' xCount without changing it.
            xCount = 0
            XUSE(fPCFFCT, "SHARE")
            ' Seek("F") lands on the first record of type F under this index. The loop then runs
            ' while F_TYPE stays F, so it depends on this index keeping records of one type
            ' together.
            sx_SetOrder(sx_TagArea("PCFFCT6"))
            sx_Seek("F")
            Do While sx_GetString("F_TYPE") = "F" And Not sx_Eof()
                mStatus = sx_GetString("F_STATUS")
                If xCount > 50 Then
                    Label1.Text = "Faturas " & xx_GetDateString("F_INV_DT") : Label1.Refresh()
                    xCount = 0
                Else
                    xCount += 1
                End If
                xType = "s"
                ' Records with status A or D are skipped and never reach any bucket.
                If mStatus = "A" Or mStatus = "D" Then xType = "n"
                xClient = sx_GetString("F_CLIENT")
                ' A blank sCliCode accepts every client. Otherwise only an exact, untrimmed match
                ' on F_CLIENT is kept.
                If (Trim(sCliCode.Text) <> "" And sCliCode.Text <> xClient) Then xType = "n"

                If xType = "s" Then

                    ' Map type 0 uses total minus VAT. Any other choice also subtracts F_TOTCUS.
                    ' For example, F_TOTLIQ 1230, F_IVA 230 and F_TOTCUS 600 give 1000 or 400.
                    If sMapType.CheckedIndex = 0 Then
                        mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
                    Else
                        mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA") - sx_GetDouble("F_TOTCUS")
                    End If

                    ' Amounts recorded in ESC are divided by mEscEcu so that all records add up in
                    ' one unit.
                    If sx_GetString("F_MOEDA") = "ESC" Then mTotLiq = mTotLiq / mEscEcu

                    ' A blank invoice date is replaced by xNodate. IIf evaluates both branches, so
                    ' xx_GetDateString runs in either case.
                    xXX = IIf(Trim(sx_GetString("F_INV_DT")) = "", xNodate, xx_GetDateString("F_INV_DT"))

                    ' DatePart returns months 1 to 12 and quarters 1 to 4, so subtracting 1 gives
                    ' array indexes. For example, month 8 becomes index 7 and quarter 3 becomes
                    ' index 2.
                    xMonth = DatePart(DateInterval.Month, CDate(xXX)) - 1
                    xQuarter = DatePart(DateInterval.Quarter, CDate(xXX)) - 1
                    ' Only the current year and the two years before it are counted. Records dated
                    ' earlier or in a later year are read but add nothing.
                    If DatePart(DateInterval.Year, CDate(xXX)) = DatePart(DateInterval.Year, Today()) Then
                        Mes3(xMonth) += mTotLiq : Tri3(xQuarter) += mTotLiq : Tot1(2) += mTotLiq
                    ElseIf DatePart(DateInterval.Year, CDate(xXX)) = DatePart(DateInterval.Year, Today()) - 1 Then
                        Mes2(xMonth) += mTotLiq : Tri2(xQuarter) += mTotLiq : Tot1(1) += mTotLiq
                        ' The partial bucket takes last-year records dated after today's date one
                        ' year back. If today is in month 3, a last-year record from month 5
                        ' counts, while one from month 2 goes only to the full-year buckets.
                        If xXX > DateAdd(DateInterval.Year, -1, Today) Then
                            MMM2(xMonth) += mTotLiq : QQQ2(xQuarter) += mTotLiq : TTT1(1) += mTotLiq
                        End If
                    ElseIf DatePart(DateInterval.Year, CDate(xXX)) = DatePart(DateInterval.Year, Today()) - 2 Then
                        Mes1(xMonth) += mTotLiq : Tri1(xQuarter) += mTotLiq : Tot1(0) += mTotLiq
                        ' Same partial-year rule, with the cutoff at today's date two years back.
                        If xXX > DateAdd(DateInterval.Year, -2, Today) Then
                            MMM1(xMonth) += mTotLiq : QQQ1(xQuarter) += mTotLiq : TTT1(0) += mTotLiq
                        End If
                    End If

                End If

                ' Advances in index order. The loop condition then stops at the first record of
                ' another type or at end of file.
                Call sx_Skip(1)
            Loop

            ' Seek reuses the order set above, so this pass covers the contiguous block of type C
            ' records.
            sx_Seek("C")
            Do While sx_GetString("F_TYPE") = "C" And Not sx_Eof()
                xType = "s"
                mStatus = sx_GetString("F_STATUS")
                If xCount > 50 Then : Label1.Text = "Créditos " & xx_GetDateString("F_INV_DT") : Label1.Refresh() : End If

                xType = "s"
                If mStatus = "A" Or mStatus = "D" Then xType = "n"
                xClient = sx_GetString("F_CLIENT")
                If (Trim(sCliCode.Text) <> "" And sCliCode.Text <> xClient) Then xType = "n"

                If xType = "s" Then

                    If sMapType.CheckedIndex = 0 Then
                        mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
                    Else
                        mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA") - sx_GetDouble("F_TOTCUS")
                    End If

                    If sx_GetString("F_MOEDA") = "ESC" Then mTotLiq = mTotLiq / mEscEcu

                    xXX = IIf(Trim(sx_GetString("F_INV_DT")) = "", xNodate, xx_GetDateString("F_INV_DT"))

                    ' C records are negated after conversion, so they reduce every bucket they
                    ' reach. For example, a credit of 50 lowers both Mes3 and Tot1(2) by 50.
                    mTotLiq = mTotLiq * -1

                    xMonth = DatePart(DateInterval.Month, CDate(xXX)) - 1
                    xQuarter = DatePart(DateInterval.Quarter, CDate(xXX)) - 1
                    If DatePart(DateInterval.Year, CDate(xXX)) = DatePart(DateInterval.Year, Today()) Then
                        Mes3(xMonth) += mTotLiq : Tri3(xQuarter) += mTotLiq : Tot1(2) += mTotLiq
                    ElseIf DatePart(DateInterval.Year, CDate(xXX)) = DatePart(DateInterval.Year, Today()) - 1 Then
                        Mes2(xMonth) += mTotLiq : Tri2(xQuarter) += mTotLiq : Tot1(1) += mTotLiq
                        If xXX > DateAdd(DateInterval.Year, -1, Today) Then
                            MMM2(xMonth) += mTotLiq : QQQ2(xQuarter) += mTotLiq : TTT1(1) += mTotLiq
                        End If
                    ElseIf DatePart(DateInterval.Year, CDate(xXX)) = DatePart(DateInterval.Year, Today()) - 2 Then
                        Mes1(xMonth) += mTotLiq : Tri1(xQuarter) += mTotLiq : Tot1(0) += mTotLiq
                        If xXX > DateAdd(DateInterval.Year, -2, Today) Then
                            MMM1(xMonth) += mTotLiq : QQQ1(xQuarter) += mTotLiq : TTT1(0) += mTotLiq
                        End If
                    End If

                End If

                Call sx_Skip(1)
            Loop

            ' D records pass the same filters and are added with a positive sign.
            sx_Seek("D")
            Do While sx_GetString("F_TYPE") = "D" And Not sx_Eof()
                xType = "s"
                mStatus = sx_GetString("F_STATUS")
                If xCount > 50 Then : Label1.Text = "Débitos " & xx_GetDateString("F_INV_DT") : Label1.Refresh() : End If

                xType = "s"
                If mStatus = "A" Or mStatus = "D" Then xType = "n"
                xClient = sx_GetString("F_CLIENT")
                If (Trim(sCliCode.Text) <> "" And sCliCode.Text <> xClient) Then xType = "n"

                If xType = "s" Then

                    If sMapType.CheckedIndex = 0 Then
                        mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
                    Else
                        mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA") - sx_GetDouble("F_TOTCUS")
                    End If

                    If sx_GetString("F_MOEDA") = "ESC" Then mTotLiq = mTotLiq / mEscEcu

                    xXX = IIf(Trim(sx_GetString("F_INV_DT")) = "", xNodate, xx_GetDateString("F_INV_DT"))

                    xMonth = DatePart(DateInterval.Month, CDate(xXX)) - 1
                    xQuarter = DatePart(DateInterval.Quarter, CDate(xXX)) - 1
                    If DatePart(DateInterval.Year, CDate(xXX)) = DatePart(DateInterval.Year, Today()) Then
                        Mes3(xMonth) += mTotLiq : Tri3(xQuarter) += mTotLiq : Tot1(2) += mTotLiq
                    ElseIf DatePart(DateInterval.Year, CDate(xXX)) = DatePart(DateInterval.Year, Today()) - 1 Then
                        Mes2(xMonth) += mTotLiq : Tri2(xQuarter) += mTotLiq : Tot1(1) += mTotLiq
                        If xXX > DateAdd(DateInterval.Year, -1, Today) Then
                            MMM2(xMonth) += mTotLiq : QQQ2(xQuarter) += mTotLiq : TTT1(1) += mTotLiq
                        End If
                    ElseIf DatePart(DateInterval.Year, CDate(xXX)) = DatePart(DateInterval.Year, Today()) - 2 Then
                        Mes1(xMonth) += mTotLiq : Tri1(xQuarter) += mTotLiq : Tot1(0) += mTotLiq
                        If xXX > DateAdd(DateInterval.Year, -2, Today) Then
                            MMM1(xMonth) += mTotLiq : QQQ1(xQuarter) += mTotLiq : TTT1(0) += mTotLiq
                        End If
                    End If

                End If

                Call sx_Skip(1)
            Loop


            ' $ records pass the same filters and are added with a positive sign, like F and D.
            sx_Seek("$")
            Do While sx_GetString("F_TYPE") = "$" And Not sx_Eof()
                xType = "s"
                mStatus = sx_GetString("F_STATUS")
                If xCount > 50 Then : Label1.Text = "Faturas/Recibo " & xx_GetDateString("F_INV_DT") : Label1.Refresh() : End If

                xType = "s"
                If mStatus = "A" Or mStatus = "D" Then xType = "n"
                xClient = sx_GetString("F_CLIENT")
                If (Trim(sCliCode.Text) <> "" And sCliCode.Text <> xClient) Then xType = "n"

                If xType = "s" Then

                    If sMapType.CheckedIndex = 0 Then
                        mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
                    Else
                        mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA") - sx_GetDouble("F_TOTCUS")
                    End If

                    If sx_GetString("F_MOEDA") = "ESC" Then mTotLiq = mTotLiq / mEscEcu

                    xXX = IIf(Trim(sx_GetString("F_INV_DT")) = "", xNodate, xx_GetDateString("F_INV_DT"))

                    xMonth = DatePart(DateInterval.Month, CDate(xXX)) - 1
                    xQuarter = DatePart(DateInterval.Quarter, CDate(xXX)) - 1
                    If DatePart(DateInterval.Year, CDate(xXX)) = DatePart(DateInterval.Year, Today()) Then
                        Mes3(xMonth) += mTotLiq : Tri3(xQuarter) += mTotLiq : Tot1(2) += mTotLiq
                    ElseIf DatePart(DateInterval.Year, CDate(xXX)) = DatePart(DateInterval.Year, Today()) - 1 Then
                        Mes2(xMonth) += mTotLiq : Tri2(xQuarter) += mTotLiq : Tot1(1) += mTotLiq
                        If xXX > DateAdd(DateInterval.Year, -1, Today) Then
                            MMM2(xMonth) += mTotLiq : QQQ2(xQuarter) += mTotLiq : TTT1(1) += mTotLiq
                        End If
                    ElseIf DatePart(DateInterval.Year, CDate(xXX)) = DatePart(DateInterval.Year, Today()) - 2 Then
                        Mes1(xMonth) += mTotLiq : Tri1(xQuarter) += mTotLiq : Tot1(0) += mTotLiq
                        If xXX > DateAdd(DateInterval.Year, -2, Today) Then
                            MMM1(xMonth) += mTotLiq : QQQ1(xQuarter) += mTotLiq : TTT1(0) += mTotLiq
                        End If
                    End If

                End If

                Call sx_Skip(1)
            Loop

            ' Closing here ends the all-clients branch. The averages below are still computed from
            ' the arrays.
            Call sx_Close()
            Label1.Text = "Completo"
        Else : mFunction = "Cli"
            XUSE(fPCFFCT, "SHARE")
            sx_SetFilter("F_TYPE $ 'FCD$X'")
            sx_SetOrder(sx_TagArea("PCFFCT2"))
            ' Index PCFFCT2 is searched by client code. The loop runs while F_CLIENT equals
            ' mCliCode, so it depends on this index grouping each client's records together.
            sx_Seek(mCliCode)
            Do While sx_GetString("F_CLIENT") = mCliCode And Not sx_Eof()
                xType = "s"
                mType = sx_GetString("F_TYPE") : mStatus = sx_GetString("F_STATUS")
                ' This branch repaints the label on every record, not every 52nd.
                Label1.Text = xx_GetDateString("F_INV_DT") : Label1.Refresh()

                ' Status A or D, or a type outside F, C, D, $ and X, leaves the record out.
                If mStatus = "A" Or mStatus = "D" Or InStr("FCD$X", mType) = 0 Then
                    xType = "n"
                End If

                If xType = "s" Then

                    If sMapType.CheckedIndex = 0 Then
                        mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
                    Else
                        mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA") - sx_GetDouble("F_TOTCUS")
                    End If

                    If sx_GetString("F_MOEDA") = "ESC" Then mTotLiq = mTotLiq / mEscEcu

                    xXX = IIf(Trim(sx_GetString("F_INV_DT")) = "", xNodate, xx_GetDateString("F_INV_DT"))

                    ' Types C and X are negated. F, D and $ keep their sign.
                    If InStr("CX", mType) > 0 Then
                        mTotLiq = mTotLiq * -1
                    End If

                    xMonth = DatePart(DateInterval.Month, CDate(xXX)) - 1
                    xQuarter = DatePart(DateInterval.Quarter, CDate(xXX)) - 1
                    ' Same year and partial-year bucketing as in the all-clients loops, using the
                    ' sign chosen just above.
                    If DatePart(DateInterval.Year, CDate(xXX)) = DatePart(DateInterval.Year, Today()) Then
                        Mes3(xMonth) += mTotLiq : Tri3(xQuarter) += mTotLiq : Tot1(2) += mTotLiq
                    ElseIf DatePart(DateInterval.Year, CDate(xXX)) = DatePart(DateInterval.Year, Today()) - 1 Then
                        Mes2(xMonth) += mTotLiq : Tri2(xQuarter) += mTotLiq : Tot1(1) += mTotLiq
                        If xXX > DateAdd(DateInterval.Year, -1, Today) Then
                            MMM2(xMonth) += mTotLiq : QQQ2(xQuarter) += mTotLiq : TTT1(1) += mTotLiq
                        End If
                    ElseIf DatePart(DateInterval.Year, CDate(xXX)) = DatePart(DateInterval.Year, Today()) - 2 Then
                        Mes1(xMonth) += mTotLiq : Tri1(xQuarter) += mTotLiq : Tot1(0) += mTotLiq
                        If xXX > DateAdd(DateInterval.Year, -2, Today) Then
                            MMM1(xMonth) += mTotLiq : QQQ1(xQuarter) += mTotLiq : TTT1(0) += mTotLiq
                        End If
                    End If

                End If

                Call sx_Skip(1)
            Loop

            Call sx_Close()
        End If

        ' Both branches share this step. Each month's average is the mean of the two earlier
        ' partial years. For example, MMM1(0) = 100 and MMM2(0) = 300 give MMM3(0) = 200.
        For xc As Integer = 0 To 11
            MMM3(xc) = (MMM1(xc) + MMM2(xc)) / 2
        Next

        ' Quarterly averages follow the same rule. For example, QQQ1(2) = 40 and QQQ2(2) = 60 give
        ' 50.
        For xc As Integer = 0 To 3
            QQQ3(xc) = (QQQ1(xc) + QQQ2(xc)) / 2
        Next

        ' TTT3 is the mean of the two earlier partial-year totals, which are the sums of those
        ' years' partial buckets.
        TTT3 = (TTT1(0) + TTT1(1)) / 2

        Label1.Text = "Completo"

        ' Restores the cursor set to WaitCursor at the start, once both branches and the averaging
        ' have finished.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Function

End Class
