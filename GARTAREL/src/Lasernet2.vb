' Builds and fills three temporary FoxPro-format DBF tables for a customer record sheet through
' the Apollo engine: one row of customer summary fields, one row per open document and three rows
' of monthly sales. xCriaTempFilesFichaCliente must run first, since it deletes earlier DBF/CDX
' files, defines each structure and builds a CODE index tag on the document and sales tables.
' xWriteRecordsFichaCliente then reopens each table exclusively and writes values from
' module-level variables, which must already hold the current customer's data (zCliCode, the x
' totals, Ano1 to Ano3). Only documents of type F, C or D with status B are copied from the PCFFCT
' file, reached through its PCFFCT2 order.
Imports Apollo.ApolloAPI
Imports Apollo.CryptographyAPI
Imports Apollo.DateAPI
Imports Apollo.InterfaceAPI
Imports Apollo.TextAPI
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinMaskedEdit
Imports System.Net.Mail

Partial Module Lasernet2

    ' (these globals are declared once, in Lasernet2.Globals.vb)

    Public Function xCriaTempFilesFichaCliente(ByRef w_file As String)

        '*** CLIENTES
        '*** Prepara o ficheiro

        System.IO.File.Delete(w_file & ".DBF")
        ' Deleting the table and its index before creating them makes each run start from empty
        ' files, so rows from an earlier customer do not remain.
        System.IO.File.Delete(w_file & ".CDX")
        Dim mTemp, mData, mOrder As Object
        ' The last argument, 46, equals the number of fields defined below (30 plus 16); the
        ' document and sales tables likewise pass 9 and 14.
        mTemp = sx_CreateNew((w_file & ".DBF"), "Tmp", SDEFOX, 46)
        ' Every field in this table is character, so amounts such as xPlafond, and the literal 0,
        ' are handed to sx_PutString later rather than to sx_PutDouble.
        sx_CreateField("CODE", "C", 8)
        sx_CreateField("NOME", "C", 40)
        sx_CreateField("CONTACT", "C", 40)
        sx_CreateField("VAT", "C", 14)
        sx_CreateField("ADDR", "C", 100)
        sx_CreateField("PHONE", "C", 30)
        sx_CreateField("FAX", "C", 30)
        sx_CreateField("EMAIL", "C", 50)
        sx_CreateField("WEB", "C", 30)
        sx_CreateField("STATUS", "C", 10)
        sx_CreateField("CLASS", "C", 4)
        sx_CreateField("REGION", "C", 4)
        sx_CreateField("VEND", "C", 4)
        sx_CreateField("TYPE", "C", 4)
        sx_CreateField("PLAFOND", "C", 14)
        sx_CreateField("LETRAS", "C", 14)
        sx_CreateField("REMARKS", "C", 20)
        sx_CreateField("WARN", "C", 40)
        sx_CreateField("NOTES", "C", 254)
        sx_CreateField("CREDIT", "C", 14)
        sx_CreateField("PD2", "C", 14)
        sx_CreateField("PD3", "C", 14)
        sx_CreateField("PD4", "C", 14)
        sx_CreateField("PD5", "C", 14)
        sx_CreateField("PDT", "C", 14)
        sx_CreateField("LET2", "C", 14)
        sx_CreateField("LET3", "C", 14)
        sx_CreateField("LET4", "C", 14)
        sx_CreateField("LET5", "C", 14)
        sx_CreateField("LETT", "C", 14)

        sx_CreateField("INV2", "C", 14)
        sx_CreateField("INV3", "C", 14)
        sx_CreateField("INV4", "C", 14)
        sx_CreateField("INV5", "C", 14)
        sx_CreateField("INVT", "C", 14)
        sx_CreateField("AVER", "C", 6)
        sx_CreateField("LATE", "C", 14)
        sx_CreateField("CURR", "C", 14)
        sx_CreateField("PURC", "C", 14)
        sx_CreateField("SHIP", "C", 14)
        sx_CreateField("ORD", "C", 14)
        sx_CreateField("TOT2", "C", 14)
        sx_CreateField("TOT3", "C", 14)
        sx_CreateField("TOT4", "C", 14)
        sx_CreateField("TOT5", "C", 14)
        sx_CreateField("TOTT", "C", 14)
        ' sx_CreateExec builds the file from the sx_CreateField calls made since sx_CreateNew, and
        ' sx_Close releases it so it can be reopened exclusively. This table gets no index tag.
        sx_CreateExec()
        sx_Close()


        '*** DOCUMENTOS
        '*** Prepara o ficheiro

        System.IO.File.Delete(w_file1 & ".DBF")
        ' mOrder keeps the CDX path so that the same name is used for the delete here and for
        ' sx_IndexTag below.
        mOrder = w_file1 & ".CDX"
        System.IO.File.Delete(mOrder)
        mTemp = sx_CreateNew((w_file1 & ".DBF"), "Tmp", SDEFOX, 9)

        sx_CreateField("CODE", "C", 8)
        sx_CreateField("DOCUM", "C", 8)
        sx_CreateField("TYPE", "C", 1)
        ' Unlike the customer table, this one uses date and numeric (14,2) fields, written with
        ' sx_PutDateString and sx_PutDouble.
        sx_CreateField("DATEDOC", "D", 8)
        sx_CreateField("DATEVENC", "D", 8)
        sx_CreateField("ORIGINAL", "N", 14, 2)
        sx_CreateField("RECVD", "N", 14, 2)
        sx_CreateField("NOTPAID", "N", 14, 2)
        sx_CreateField("DAYS", "N", 4)
        sx_CreateExec()
        sx_Close()

        ' The new table is reopened exclusively only to add the TmpCdx1 tag on CODE to the
        ' compound index, then closed again.
        mTemp = sx_Use(w_file1, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        mData = sx_IndexTag(mOrder, "TmpCdx1", "CODE")
        sx_Close()

        '*** VENDAS
        '*** Prepara o ficheiro


        System.IO.File.Delete(w_file2 & ".DBF")

        mOrder = w_file2 & ".CDX"
        System.IO.File.Delete(mOrder)
        mTemp = sx_CreateNew((w_file2 & ".DBF"), "Tmp", SDEFOX, 14)

        sx_CreateField("CODE", "C", 8)
        ' ANO holds the year as four characters, and M1 to M12 hold one amount per month with two
        ' decimals.
        sx_CreateField("ANO", "C", 4)
        sx_CreateField("M1", "N", 18, 2)
        sx_CreateField("M2", "N", 18, 2)
        sx_CreateField("M3", "N", 18, 2)
        sx_CreateField("M4", "N", 18, 2)
        sx_CreateField("M5", "N", 18, 2)
        sx_CreateField("M6", "N", 18, 2)
        sx_CreateField("M7", "N", 18, 2)
        sx_CreateField("M8", "N", 18, 2)
        sx_CreateField("M9", "N", 18, 2)
        sx_CreateField("M10", "N", 18, 2)
        sx_CreateField("M11", "N", 18, 2)
        sx_CreateField("M12", "N", 18, 2)

        sx_CreateExec()
        sx_Close()

        mTemp = sx_Use(w_file2, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        mData = sx_IndexTag(mOrder, "TmpCdx1", "CODE")
        sx_Close()

    End Function


    Public Function xWriteRecordsFichaCliente()

        Dim mTemp, mCall As Object
        Dim mType, xTemp As Object
        Dim sDOCUM, sTYPE, sDATEDOC, sDATEVENC As Object
        Dim sORIGINAL, sRECVD, sNOTPAID, sDAYS As Object

        '*** CLIENTES


        mTemp = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' Each call appends exactly one summary row for zCliCode.
        sx_AppendBlank()

        sx_PutString("CODE", zCliCode)
        sx_PutString("NOME", zCliName)
        sx_PutString("CONTACT", zContact)
        sx_PutString("ADDR", zAddr)
        sx_PutString("STATUS", xStatus)
        sx_PutString("VAT", zVAT)
        sx_PutString("PHONE", zPhone)
        sx_PutString("FAX", zFax)
        sx_PutString("EMAIL", zEmail)
        sx_PutString("WEB", zWeb)
        sx_PutString("REMARKS", zRemarks)
        sx_PutString("NOTES", xTemp)
        sx_PutString("AVER", xAverage)
        sx_PutString("CLASS", zClass)
        sx_PutString("REGION", zRegion)
        sx_PutString("VEND", zVend)
        sx_PutString("TYPE", zType)
        sx_PutString("PURC", xFactLastYear)
        ' For this one fixed mContrib value, PLAFOND is written as zero instead of xPlafond.
        If mContrib = "505306913" Then
            sx_PutString("PLAFOND", 0)
        Else
            sx_PutString("PLAFOND", xPlafond)
        End If
        sx_PutString("CURR", xTotNaoVencido)
        sx_PutString("LATE", xTotAtrazado)
        sx_PutString("LETRAS", (xLetrasTotal))
        sx_PutString("ORD", xTotEncPendentes)
        sx_PutString("SHIP", xTotGuias)
        sx_PutString("CREDIT", xDisponivel)

        sx_PutString("INV2", xFactCorr)
        sx_PutString("INV3", xFact3060)
        sx_PutString("INV4", xFact6090)
        sx_PutString("INV5", xFactOver)
        sx_PutString("INVT", xFactTotal)

        sx_PutString("PD2", xPreDatCorr)
        sx_PutString("PD3", xPreDat3060)
        sx_PutString("PD4", xPreDat6090)
        sx_PutString("PD5", xPreDatOver)
        sx_PutString("PDT", xPreDatTotal)

        sx_PutString("LETT", (xLetrasTotal))

        sx_PutString("TOT2", xTot2)
        sx_PutString("TOT3", xTot3)
        sx_PutString("TOT4", xTot4)
        sx_PutString("TOT5", xTot5)
        sx_PutString("TOTT", xTotT)


        sx_Commit()
        sx_Close()

        '*** FACTURAS/LETRAS

        mCall = LasernetX.XUSE(fPCFFCT, "SHARE")
        ' The PCFFCT2 order is set on the area just opened, so the seek on zCliCode can position
        ' on that customer's records, which the loop then reads one after another.
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFFCT2"))
        mTemp = sx_Use(w_file1, "Tmp", OPEN_EXCLUSIVE, SDEFOX)

        ' sx_Use made the temporary table current, so the invoice area has to be selected again
        ' before seeking.
        sx_Select(mCall)
        sx_Seek(zCliCode)

        ' The loop stops at the first record for another client or at end of file. zType is reused
        ' for each document's type, so after the loop it no longer holds the customer's type,
        ' which was already written above.
        Do While sx_GetString("F_CLIENT") = zCliCode And Not sx_Eof()
            mType = sx_GetString("F_STATUS")
            zType = sx_GetString("F_TYPE")

            If InStr("FCD", zType) > 0 Then

                If mType = "B" Then

                    sDOCUM = sx_GetString("F_NUMBER")
                    sTYPE = zType
                    sDATEDOC = xx_GetDateString("F_INV_DT")
                    ' With no expected date, the due date becomes today, so DAYS for that document
                    ' comes out as 0.
                    If Trim(sx_GetString("F_PREV_DT")) = "" Then
                        sDATEVENC = Today()
                    Else
                        sDATEVENC = xx_GetDateString("F_PREV_DT")
                    End If
                    sORIGINAL = sx_GetDouble("F_TOTLIQ")
                    sRECVD = sx_GetDouble("F_RECVD")

                    ' Credit notes are stored negative, and F_RECVD is negated with them. For example, a
                    ' credit of 100 with nothing received gives ORIGINAL -100 and NOTPAID -100.
                    If zType = "C" Then
                        sORIGINAL = sORIGINAL * -1
                        sRECVD = sRECVD * -1
                    End If

                    sNOTPAID = sORIGINAL - sRECVD
                    ' DAYS counts days from the due date to today. A document due 10 days ago
                    ' gives 10, and one due in 5 days gives -5, which is stored as 0 below.
                    sDAYS = DateDiff(DateInterval.Day, CDate(sDATEVENC), Today())

                    ' Each copied document switches to the temporary area to append and commit,
                    ' then back to mCall, so that sx_Skip below moves through the invoice file and
                    ' not the temporary table.
                    sx_Select(mTemp)
                    sx_AppendBlank()
                    sx_PutString("CODE", zCliCode)
                    sx_PutString("DOCUM", sDOCUM)
                    sx_PutString("TYPE", sTYPE)
                    sx_PutDateString("DATEDOC", sDATEDOC)
                    sx_PutDateString("DATEVENC", sDATEVENC)
                    sx_PutDouble("ORIGINAL", sORIGINAL)
                    sx_PutDouble("RECVD", sRECVD)
                    sx_PutDouble("NOTPAID", sNOTPAID)

                    If sDAYS > 0 Then
                        sx_PutDouble("DAYS", sDAYS)
                    Else
                        sx_PutDouble("DAYS", 0)
                    End If

                    sx_Commit()

                    sx_Select(mCall)

                End If

            End If

            sx_Skip(1)

        Loop

        ' The invoice area is not closed here; it stays open until sx_CloseAll at the end.
        sx_Select(mTemp)
        sx_Commit()
        sx_Close()

        '*** VENDAS


        mTemp = sx_Use(w_file2, "Tmp", OPEN_EXCLUSIVE, SDEFOX)

        ' Three rows follow, for two years ago, last year and the current year, filled from Ano1,
        ' Ano2 and Ano3. Array index 0 goes to M1 and index 11 to M12.
        sx_AppendBlank()

        sx_PutString("CODE", zCliCode)
        sx_PutString("ANO", DatePart(DateInterval.Year, Today()) - 2)
        sx_PutDouble("M1", Ano1(0))
        sx_PutDouble("M2", Ano1(1))
        sx_PutDouble("M3", Ano1(2))
        sx_PutDouble("M4", Ano1(3))
        sx_PutDouble("M5", Ano1(4))
        sx_PutDouble("M6", Ano1(5))
        sx_PutDouble("M7", Ano1(6))
        sx_PutDouble("M8", Ano1(7))
        sx_PutDouble("M9", Ano1(8))
        sx_PutDouble("M10", Ano1(9))
        sx_PutDouble("M11", Ano1(10))
        sx_PutDouble("M12", Ano1(11))

        sx_AppendBlank()
        sx_PutString("CODE", zCliCode)
        sx_PutString("ANO", DatePart(DateInterval.Year, Today()) - 1)
        sx_PutDouble("M1", Ano2(0))
        sx_PutDouble("M2", Ano2(1))
        sx_PutDouble("M3", Ano2(2))
        sx_PutDouble("M4", Ano2(3))
        sx_PutDouble("M5", Ano2(4))
        sx_PutDouble("M6", Ano2(5))
        sx_PutDouble("M7", Ano2(6))
        sx_PutDouble("M8", Ano2(7))
        sx_PutDouble("M9", Ano2(8))
        sx_PutDouble("M10", Ano2(9))
        sx_PutDouble("M11", Ano2(10))
        sx_PutDouble("M12", Ano2(11))

        sx_AppendBlank()
        sx_PutString("CODE", zCliCode)
        sx_PutString("ANO", DatePart(DateInterval.Year, Today()))
        sx_PutDouble("M1", Ano3(0))
        sx_PutDouble("M2", Ano3(1))
        sx_PutDouble("M3", Ano3(2))
        sx_PutDouble("M4", Ano3(3))
        sx_PutDouble("M5", Ano3(4))
        sx_PutDouble("M6", Ano3(5))
        sx_PutDouble("M7", Ano3(6))
        sx_PutDouble("M8", Ano3(7))
        sx_PutDouble("M9", Ano3(8))
        sx_PutDouble("M10", Ano3(9))
        sx_PutDouble("M11", Ano3(10))
        sx_PutDouble("M12", Ano3(11))

        sx_Commit()
        sx_Close()

        ' sx_CloseAll releases the remaining work areas, including the invoice file opened by
        ' XUSE.
        sx_CloseAll()

    End Function

End Module
