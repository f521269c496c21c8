' Loads one client record and computes the figures a client account report shows: client details,
' bill balances, pre-dated receivables aged by due date, and open invoices aged by invoice date
' with an average of payment days. xLoadClientData reads the client table at a record pointer and
' fills shared module globals, including zCliCode. xCalcLetras, xReceivables and xInvoiced each
' seek their own table by zCliCode, so they depend on that global being set first. Each routine
' opens a table in shared mode, walks the client's records, closes the table, and leaves both
' numeric totals and formatted strings in globals.
Imports System.Windows.Forms
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word
Imports Apollo.ApolloAPI

Partial Module Lasernet2

    '<PROJECT>Lasernet2</PROJECT>
    '<CLASS>Module</CLASS>
    '<SUBSYSTEM>PCF</SUBSYSTEM>

    'FUNCOES exportadas
    '==================
    'xLoadClientData
    'xCalcLetras
    'xReceivables
    'xInvoiced

    ' (these globals are declared once, in Lasernet2.Globals.vb)


    'SUBPROGRAMA

    Public Function xLoadClientData(ByVal mPointer2)
        ' Moves to the record by the pointer passed in rather than searching by code; the client
        ' code is read from that record and reused by the other routines.
        xUse(fNORVALIA, "SHARE")
        sx_Go(mPointer2)
        zCliCode = sx_GetString("C_CLIENT")
        zCliName = sx_GetString("C_NAME")
        zContact = sx_GetString("C_CONTACT")
        zVAT = sx_GetString("C_SIN")

        Dim zAddr1 As String = sx_GetString("C_ADDR_1")
        Dim zAddr2 = sx_GetString("C_ADDR_2")
        Dim zCity = sx_GetString("C_CITY")
        Dim zPostal = sx_GetString("C_POSTAL")
        Dim zPtlNm = sx_GetString("C_PTL_NM")
        Dim zCountry = sx_GetString("C_COUNTRY")

        ' Builds a multi-line address joined with CR LF. Blank parts are skipped so no empty lines
        ' appear, though the first line is always kept. Postal code and postal name share one
        ' line, so postal "1000" and name "Lisboa" give "1000 Lisboa".
        zAddr = Trim(zAddr1)
        If Trim(zAddr2) <> "" Then zAddr = zAddr & Chr(13) & Chr(10) & Trim(zAddr2)
        If Trim(zCity) <> "" Then zAddr = zAddr & Chr(13) & Chr(10) & Trim(zCity)

        If Trim(zPostal) <> "" Then zAddr = zAddr & Chr(13) & Chr(10) & Trim(zPostal) & " " & Trim(zPtlNm)
        If Trim(zCountry) <> "" Then zAddr = zAddr & Chr(13) & Chr(10) & Trim(zCountry)

        ' The four phone fields are read in order into phone, fax, email and web.
        zPhone = sx_GetString("C_PHONE1")
        zFax = sx_GetString("C_PHONE2")
        zEmail = sx_GetString("C_PHONE3")
        zWeb = sx_GetString("C_PHONE4")
        ' Any status other than A is shown as the inactive text; xLang picks the variant for the
        ' current language.
        If sx_GetString("C_STATUS") = "A" Then xStatus = xLang("Activo", "Active", "Activo", "???") Else xStatus = xLang("Congelado", "Frozen", "Inactivo", "???")
        zRemarks = sx_GetString("C_REMARKS")
        zWarn = sx_GetString("C_WARN")
        zClass = sx_GetString("C_CLASS")
        zRegion = sx_GetString("C_REGION")
        zVend = sx_GetString("C_VEND")
        zType = sx_GetString("C_TYPE")

        '** Letras

        zPlafond = sx_GetDouble("C_PLAFOND")
        ' Each credit limit is kept both as a number and as a display string with two decimals and
        ' thousand separators.
        xPlafond = Format(zPlafond, "##,###,##0.00")
        zPlafInt = sx_GetDouble("C_PLAF_INT")
        xPlafInt = Format(zPlafInt, "##,###,##0.00")

        zPlafond2 = sx_GetDouble("C_PLAFOND2")
        xPlafond2 = Format(zPlafond2, "##,###,##0.00")
        zPlafInt2 = sx_GetDouble("C_PLAF_IN2")
        xPlafInt2 = Format(zPlafInt2, "##,###,##0.00")

        ' The table is closed before xGetNotes, which receives the client code just read.
        sx_Close()
        xGetNotes("C", zCliCode)

    End Function


    'FUNCAO - Letras
    'According to this function - Money Market Amounts
    Public Function xCalcLetras()

        ' nLetras2 is a module global, reset here so repeated calls do not accumulate; the first
        ' total uses the local nCTot.
        nLetras2 = 0
        xUse(fPCFLET, "SHARE")
        sx_SetOrder(sx_TagArea("PCFLET3"))
        ' Seeks the client's first bill on the PCFLET3 index. The loop relies on that index
        ' keeping a client's records together and stops at the first record of another client or
        ' at end of file.
        sx_Seek(zCliCode)
        Dim nCTot = 0
        While sx_GetString("L_CLIENT") = zCliCode And Not sx_Eof()
            Dim nValue = sx_GetDouble("L_VALUE")
            Dim dEntry = xx_GetDateString("L_ENTRY_DT")
            ' For the one contributor matched here, bills are split by entry date at a fixed
            ' cutoff into two totals. For every other contributor all bills go into the first
            ' total and nLetras2 stays zero.
            If Trim(mContrib) = "502884347" Then
                If dEntry <= DateSerial(2012, 3, 31) Then
                    ' Types L, R, V, X and B add to the balance, while D, A and Y subtract; other
                    ' single-letter types are ignored.
                    If InStr("LRVXB", sx_GetString("L_TYPE")) > 0 Then
                        nCTot = nCTot + nValue
                    ElseIf InStr("DAY", sx_GetString("L_TYPE")) > 0 Then
                        nCTot = nCTot - nValue
                    End If
                Else
                    If InStr("LRVXB", sx_GetString("L_TYPE")) > 0 Then
                        nLetras2 = nLetras2 + nValue
                    ElseIf InStr("DAY", sx_GetString("L_TYPE")) > 0 Then
                        nLetras2 = nLetras2 - nValue
                    End If
                End If
            Else
                If InStr("LRVXB", sx_GetString("L_TYPE")) > 0 Then
                    nCTot = nCTot + nValue
                ElseIf InStr("DAY", sx_GetString("L_TYPE")) > 0 Then
                    nCTot = nCTot - nValue
                End If
            End If
            sx_Skip(1)
        End While
        sx_Close()

        xLetras1 = Format(nCTot, "##,###,##0.00")
        xLetras2 = Format(nLetras2, "##,###,##0.00")
        ' The combined total is the sum of both parts, so for a contributor without the split it
        ' equals xLetras1.
        xLetrasTotal = Format(nCTot + nLetras2, "##,###,##0.00")

    End Function

    'FUNCAO - Receivables
    'According to this function - Receivables amounts
    Public Function xReceivables()

        xUse(fPCFREC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFREC1"))

        'pre datado - dates and value
        nPreDatCorr = 0
        nPreDat3060 = 0
        nPreDat6090 = 0
        nPreDatOver = 0
        nPreDatTotal = 0

        ' Walks the client's receivables on PCFREC1; only type P (pre-dated) records are counted.
        sx_Seek(zCliCode)

        While sx_GetString("R_CLIENT") = zCliCode And sx_Eof() = 0
            If sx_GetString("R_TYPE") = "P" Then
                Dim dDays
                Dim nValue As Double = sx_GetDouble("R_VALUE")
                Dim dData As Date = xx_GetDateString("R_VENC_DT")

                ' Counts days from today until the due date. A due date already past gives a
                ' negative count, and that record is left out of every bucket and the total.
                dDays = DateDiff(DateInterval.Day, Today(), dData)
                If dDays >= 0 Then
                    ' Buckets by days remaining: 0-30 current, 31-60, 61-90, and over 90. For
                    ' example, a due date 45 days ahead adds to nPreDat3060.
                    If dDays < 31 Then
                        nPreDatCorr = nPreDatCorr + nValue
                    ElseIf dDays < 61 Then
                        nPreDat3060 = nPreDat3060 + nValue
                    ElseIf dDays < 91 Then
                        nPreDat6090 = nPreDat6090 + nValue
                    Else
                        nPreDatOver = nPreDatOver + nValue
                    End If
                    ' The total sums the same records as the four buckets, so it equals their sum.
                    nPreDatTotal = nPreDatTotal + nValue
                End If
            End If
            sx_Skip(1)
        End While
        sx_Close()

        xPreDatCorr = Format(nPreDatCorr, "###,###.##")
        xPreDat3060 = Format(nPreDat3060, "###,###.##")
        xPreDat6090 = Format(nPreDat6090, "###,###.##")
        xPreDatOver = Format(nPreDatOver, "###,###.##")
        xPreDatTotal = Format(nPreDatTotal, "###,###.##")

    End Function

    'FUNCAO - Invoiced
    'According to this function - Invoiced amounts
    Public Function xInvoiced()


        'INVOICED open

        nFactCorr = 0
        nFact3060 = 0
        nFact6090 = 0
        nFactOver = 0
        nFactTotal = 0

        zTotNaoVencido = 0
        zTotNaoVencido2 = 0
        zTotAtrazado = 0
        zTotAtrazado2 = 0

        '** Average **
        'Verifica se existem faturas pagas para o cliente a que se refere esta fatura
        Dim xTotDays = 0
        Dim xCountDoc = 0                           'Necessitamos do nr. de faturas para fazer a media

        '** Average - Fim

        'Loop para zerar os meses anteriores uma vez que o clipper nao salta o registo caso ele nao exista.'
        Dim k
        For k = 0 To 11
            Ano1(k) = 0
            Ano2(k) = 0
            Ano3(k) = 0
        Next k

        xUse(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT2"))
        sx_Seek(zCliCode)
        While sx_GetString("F_CLIENT") = zCliCode And sx_Eof() = 0
            Dim xActive = "s"

            zType = sx_GetString("F_TYPE")

            '***IMI - INVOICES NOT ACTIVE AND NOT DEBIT
            Dim xFt_Status = sx_GetString("F_STATUS")
            ' Invoices with status A or D, and documents whose type is not F, C or D, are skipped
            ' entirely and count towards no total, month or average.
            If xFt_Status = "A" Or xFt_Status = "D" Or (InStr("FCD", zType) = 0) Then
                xActive = "n"
            End If
            '*** IMI - fim

            If xActive = "s" Then
                Dim nValue = sx_GetDouble("F_TOTLIQ")
                Dim nRecvd = sx_GetDouble("F_RECVD")

                ' Amounts in ESC are divided by mEscEcu so all documents are summed in one
                ' currency.
                If sx_GetString("F_MOEDA") = "ESC" Then
                    nValue = nValue / mEscEcu
                    nRecvd = nRecvd / mEscEcu
                End If

                ' Blank dates become mNodate, which the average step below tests to detect a
                ' missing date.
                Dim dDate As Date = IIf(Trim(sx_GetString("F_INV_DT")) = "", mNodate, xx_GetDateString("F_INV_DT"))
                Dim dDatePay As Date = IIf(Trim(sx_GetString("F_RECVD_DT")) = "", mNodate, xx_GetDateString("F_RECVD_DT"))
                Dim nDaysPP = sx_GetDouble("F_DAYS_PP")
                ' Types C and X are negated so they reduce monthly sums and open amounts; their
                ' received amount is not negated.
                If InStr("CX", zType) > 0 Then nValue = nValue * -1

                '** Last years amount **
                Dim nInvMonth = DatePart(DateInterval.Month, dDate) - 1
                If DatePart(DateInterval.Year, dDate) = DatePart(DateInterval.Year, Today()) Then
                    Ano3(nInvMonth) = Ano3(nInvMonth) + nValue
                ElseIf DatePart(DateInterval.Year, dDate) = DatePart(DateInterval.Year, Today()) - 1 Then
                    Ano2(nInvMonth) = Ano2(nInvMonth) + nValue
                ElseIf DatePart(DateInterval.Year, dDate) = DatePart(DateInterval.Year, Today()) - 2 Then
                    Ano1(nInvMonth) = Ano1(nInvMonth) + nValue
                End If
                '** Last years amount - Fim

                Dim nOpen = nValue - nRecvd

                '** Average **
                If zType = "F" And xFt_Status = "C" Then
                    Dim nDaysTot
                    If dDate <> mNodate And dDatePay <> mNodate Then nDaysTot = DateDiff(DateInterval.Day, dDate, dDatePay) Else nDaysTot = 0
                    xTotDays = xTotDays + nDaysTot
                    xCountDoc = xCountDoc + 1
                End If

                ' Status X invoices add the days to payment or, if unpaid, the days up to today.
                If zType = "F" And InStr("X", xFt_Status) > 0 Then
                    Dim nDaysTot                                       'Facturas ja vencidas sem pagamento
                    If dDatePay = mNodate Then nDaysTot = DateDiff(DateInterval.Day, dDate, Today()) Else nDaysTot = DateDiff(DateInterval.Day, dDate, dDatePay)
                    xTotDays = xTotDays + nDaysTot
                    xCountDoc = xCountDoc + 1
                End If
                '*** 

                Dim xNFactura = "s"
                ' Invoices dated in the future or with status A or C are left out of the open and
                ' aging totals, though they were already added to the monthly arrays above.
                If dDate > Today() Or InStr("AC", xFt_Status) > 0 Then
                    xNFactura = "n"
                End If

                If xNFactura = "s" Then

                    ' An invoice is overdue once today passes its invoice date plus nDaysPP days.
                    ' Overdue and not-due amounts are each split into two totals at a fixed cutoff
                    ' on the invoice date.
                    If Today() > (DateAdd(DateInterval.Day, nDaysPP, dDate)) Then
                        If dDate <= DateSerial(2012, 3, 31) Then
                            zTotAtrazado = zTotAtrazado + nOpen
                        Else
                            zTotAtrazado2 = zTotAtrazado2 + nOpen
                        End If
                    Else
                        If dDate <= DateSerial(2012, 3, 31) Then
                            zTotNaoVencido = zTotNaoVencido + nOpen
                        Else
                            zTotNaoVencido2 = zTotNaoVencido2 + nOpen
                        End If
                    End If

                    ' Open amounts are aged by days since the invoice date, not since the due
                    ' date, using the same 0-30, 31-60, 61-90 and over-90 bands as xReceivables.
                    If DateDiff(DateInterval.Day, dDate, Today()) < 31 Then
                        nFactCorr = nFactCorr + nOpen
                    ElseIf DateDiff(DateInterval.Day, dDate, Today()) < 61 Then
                        nFact3060 = nFact3060 + nOpen
                    ElseIf DateDiff(DateInterval.Day, dDate, Today()) < 91 Then
                        nFact6090 = nFact6090 + nOpen
                    Else
                        nFactOver = nFactOver + nOpen
                    End If
                    nFactTotal = nFactTotal + nOpen
                End If

            End If

            sx_Skip(1)
        End While

        sx_Close()

        ' The average is the integer part of total days over document count; for example, 100 days
        ' over 3 invoices gives "33 dias". With no documents, or a zero day total, it shows "??".
        If xCountDoc = 0 Or xTotDays = 0 Then
            xAverage = "??"
        Else
            xAverage = LTrim(Int(xTotDays / xCountDoc)) & " dias"
        End If

        ' These totals use a format that shows 0.00 for zero, while the aging strings below use
        ' one without fixed decimals.
        xTotNaoVencido = Format(zTotNaoVencido, "###,##0.00")
        xTotNaoVencido2 = Format(zTotNaoVencido2, "###,##0.00")
        xTotAtrazado = Format(zTotAtrazado, "###,##0.00")
        xTotAtrazado2 = Format(zTotAtrazado2, "###,##0.00")

        xFactCorr = Format(nFactCorr, "###,###.##")
        xFact3060 = Format(nFact3060, "###,###.##")
        xFact6090 = Format(nFact6090, "###,###.##")
        xFactOver = Format(nFactOver, "###,###.##")
        xFactTotal = Format(nFactTotal, "###,###.##")

    End Function


End Module
