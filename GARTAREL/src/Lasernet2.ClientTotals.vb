' Works out one client's credit and billing totals from shared xBase tables, and creates or
' rebuilds several tables with their CDX index tags. The totals functions read zCliCode and
' mContrib and leave their results in module globals, each as a number (z…/m…) and as text from
' Format with "###,##0.00". xCalcTotais combines values set elsewhere, including zTotGuias from
' xGuiasPendentes, so it has to run after that. Each create function deletes the old index file,
' defines the fields, then reopens the table exclusively to build fresh tags.
Imports Microsoft.VisualBasic
Imports System
Imports System.IO
Imports VFPToolkitNET
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Documents.Excel
Imports Lasernet
Imports Infragistics.Win.UltraWinEditors
Imports C1.C1Pdf
Imports C1.Win.C1FlexGrid
Imports System.Drawing.Drawing2D
Imports C1.C1Excel
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports Infragistics.Win.UltraWinSchedule
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic.Compatibility
Imports Infragistics.Win
Imports QRCoder
Imports Microsoft.Office.Interop.Word
Imports Microsoft.Office.Interop.Word.WdSeekView
Imports Microsoft.Office.Interop.Word.WdReplace
Imports System.Security.Permissions
Imports System.DirectoryServices
Imports Apollo.ApolloAPI

Partial Module Lasernet2

    '------------------------------------------------------------------------------------------------------------
    '   Admin Functions
    '------------------------------------------------------------------------------------------------------------

    ' (these globals are declared once, in Lasernet2.Globals.vb)

    Function xComprasUltAno()
        ' Resets the total first because the loop adds to it with +=, so a client with no matching
        ' invoices ends at 0.00.
        zFactLastYear = 0.0
        '
        Dim mZDat As Object
        ' The seek key is the client code followed by the date one year back as yyyyMMdd, so the
        ' soft seek below lands on the first entry at or after that date instead of failing when
        ' no entry has that exact day.
        mZDat = Format(DateAdd(DateInterval.Year, -1, Today), "yyyyMMdd")
        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT2"))
        sx_SetSoftSeek(True)
        sx_Seek(zCliCode + mZDat)
        sx_SetSoftSeek(False)
        ' The scan stops at the first record of another client or at end of file.
        While sx_GetString("F_CLIENT") = zCliCode And sx_Eof() = 0
            zType = sx_GetString("F_TYPE")
            Dim rFStatus As Object = sx_GetString("F_STATUS")
            Dim rFTotLiq As Object = sx_GetDouble("F_TOTLIQ")
            ' Skips status A or D, and any type other than F, C or D.
            If rFStatus = "A" Or rFStatus = "D" Or InStr("FCD", zType) = 0 Then GoTo NextRecord
            ' C entries are subtracted, so F 100.00 plus C 30.00 gives 70.00.
            If InStr("CX", zType) > 0 Then rFTotLiq = rFTotLiq * -1
            zFactLastYear += rFTotLiq
NextRecord:
            sx_Skip(1)
        End While
        sx_Close()
        xFactLastYear = Format(zFactLastYear, "###,##0.00")
    End Function
    '
    Function xGuiasPendentes()
        zTotGuias = 0.0
        ' When the trimmed mContrib equals this value the table is not read at all and the result
        ' stays 0.00.
        If Trim(mContrib) <> "B12345674" Then
            XUSE(fPCFFCT, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFCT2"))
            ' An exact seek: if the client has no entries, the loop condition fails at once and
            ' the total stays zero.
            sx_Seek(zCliCode)
            zTotGuias = 0.0
            While sx_GetString("F_CLIENT") = zCliCode And sx_Eof() = 0
                zType = sx_GetString("F_TYPE")
                If zType = "G" Then
                    Dim rFStatus As Object = sx_GetString("F_STATUS")
                    Dim rTotLiq As Object = sx_GetDouble("F_TOTLIQ")
                    Dim zOk As Object = "n"
                    ' The status rule depends on mContrib: for this value G entries in status A or
                    ' B count, otherwise only status B counts.
                    If mContrib = "500000000" Then
                        If InStr("AB", rFStatus) > 0 Then
                            zOk = "s"
                        End If
                    Else
                        If rFStatus = "B" Then
                            zOk = "s"
                        End If
                    End If
                    If zOk = "s" Then
                        zTotGuias += rTotLiq
                    End If
                End If
                sx_Skip(1)
            End While
            sx_Close()
        End If
        xTotGuias = Format(zTotGuias, "###,##0.00")
    End Function
    '
    Function xPendingOrders()
        ' Two work areas are open together: mx holds the order lines and mE the order headers, and
        ' sx_Select switches between them.
        zTotEncPendentes = 0
        '
        Dim mx As Object
        mx = XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL4"))
        '
        Dim [mE] As Object
        [mE] = XUSE(fPCFECL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFECL1"))
        '
        '
        sx_Select(mx)
        ' The key is the line status "A" followed by the client code, so the loop walks only that
        ' client's lines in status A.
        sx_Seek("A" + zCliCode)
        While sx_GetString("I_STATUS") = "A" And sx_GetString("I_CLIENT") = zCliCode And sx_Eof() = 0
            Dim zOrder, zAuthd As Object
            zOrder = sx_GetString("I_NUMBER")
            ' Every line counts by default; only for this mContrib value does the header's
            ' E_AUTORIZADO decide, and a header that is not found leaves the default "S".
            zAuthd = "S"
            If mContrib = "500000000" Then
                sx_Select([mE])
                sx_Seek(zOrder)
                If sx_Eof() = 0 Then zAuthd = sx_GetString("E_AUTORIZADO")
                ' Switches back to the lines area before the line fields are read and sx_Skip
                ' moves on.
                sx_Select(mx)
            End If
            If zAuthd = "S" Then
                Dim tQTY, tUnit, tDesc, tDesc2, tDesc3, tDesc4, tIvaTp, tIvaVal, tMoeda, tCambio As Object
                ' Only the undelivered quantity is valued: 10 ordered with 4 delivered gives 6.
                tQTY = sx_GetDouble("I_QUANT") - sx_GetDouble("I_ENTREGUE")
                tUnit = sx_GetDouble("I_UNIT")
                tDesc = sx_GetDouble("I_DESCT")
                tDesc2 = sx_GetDouble("I_DESCT2")
                tDesc3 = sx_GetDouble("I_DESCT3")
                tDesc4 = sx_GetDouble("I_DESCT4")
                tIvaTp = sx_GetString("I_IVA_TP")
                tIvaVal = sx_GetDouble("I_IVA")
                tMoeda = sx_GetString("I_MOEDA")
                tCambio = sx_GetDouble("I_CAMBIO")
                ' Cleared before xCalcItem fills it, and the value it leaves is added to the
                ' running total.
                mValComIva = 0
                xCalcItem(tQTY, tUnit, tDesc, tDesc2, tDesc3, tDesc4, tIvaTp, tIvaVal, tMoeda, tCambio)
                zTotEncPendentes += mValComIva
            End If
            sx_Skip(1)
        End While
        ' Closes both work areas opened above.
        sx_CloseAll()
        xTotEncPendentes = Format(zTotEncPendentes, "###,##0.00")
    End Function
    '
    Function xCalcTotais()
        ' Limit plus extra limit minus everything owed: 1000 + 200 − (300 + 100 + 50 + 0) gives
        ' 750.00.
        zDisponivel = zPlafond + zPlafInt - (zTotNaoVencido + zTotAtrazado + nLetras + nPreDatTotal)
        xDisponivel = Format(zDisponivel, "###,##0.00")
        ' The second figure also subtracts zTotGuias.
        zDisponivel2 = zPlafond2 + zPlafInt2 - (zTotNaoVencido2 + zTotAtrazado2 + zTotGuias + nLetras2 + nPreDatTotal)
        xDisponivel2 = Format(zDisponivel2, "###,##0.00")
        '
        mTot2 = nFactCorr + nPreDatCorr
        mTot3 = nFact3060 + nPreDat3060
        mTot4 = nFact6090 + nPreDat6090
        mTot5 = nFactOver + nPreDatOver
        ' Buckets by age (current, 30–60, 60–90, over) each add invoices and post-dated amounts;
        ' nLetras is added only to the grand total.
        mTotT = mTot2 + mTot3 + mTot4 + mTot5 + nLetras
        xTot2 = Format(mTot2, "###,##0.00")
        xTot3 = Format(mTot3, "###,##0.00")
        xTot4 = Format(mTot4, "###,##0.00")
        xTot5 = Format(mTot5, "###,##0.00")
        xTotT = Format(mTotT, "###,##0.00")
    End Function
    '
    '------------------------------------------------------------------------------------------------------------
    '   Create Tables
    '------------------------------------------------------------------------------------------------------------

    Public Function xCreatePCFDOC()
        w_file = mPath1 & "PCFDOC.DBF"
        Dim w_fileCDX As String = mPath1 & "PCFDOC.CDX"
        ' Removing the old index file means the tags below are built new against the new table.
        File.Delete(w_fileCDX)
        Dim w_fields As Integer = 14
        ' The field count passed here must match the number of sx_CreateField calls that follow,
        ' 14 here.
        sx_CreateNew(w_file, "PCFDOC", SDEFOX, w_fields)
        sx_CreateField("TYPE", "C", 1, 0)      '   1. Document Type
        sx_CreateField("ID", "C", 8, 0)        '   2. Identification
        sx_CreateField("DOCNUM", "C", 8, 0)    '   3. Document Number
        sx_CreateField("DESCR", "C", 50, 0)    '   4. Description
        sx_CreateField("FILE", "C", 50, 0)    '   5. File Name
        sx_CreateField("OPER1", "C", 4, 0)
        sx_CreateField("DATE1", "D", 8, 0)
        sx_CreateField("TIME1", "C", 8, 0)
        sx_CreateField("OPER2", "C", 4, 0)
        sx_CreateField("DATE2", "D", 8, 0)
        sx_CreateField("TIME2", "C", 8, 0)
        sx_CreateField("GRUPO", "C", 50, 0)   ' the scan and view screens write these three
        sx_CreateField("ASSUNTO", "C", 50, 0)
        sx_CreateField("PAGES", "N", 4, 0)
        sx_CreateExec()
        sx_Close()

        ' Reopened exclusively because building index tags needs sole access to the table.
        sx_Use(w_file, "PCFDOC", OPEN_EXCLUSIVE, SDEFOX)
        ' Keys join the 1-character type and the 8-character ID, so a seek needs the type followed
        ' by the padded ID.
        sx_IndexTag(w_fileCDX, "PCFDOC1", "TYPE+ID", 0, 0, "")
        sx_IndexTag(w_fileCDX, "PCFDOC2", "DOCNUM", 0, 0, "")
        sx_Close()
    End Function
    '
    Public Function xCreatePCFTIP()
        w_file = mPath1 & "PCFTIP.DBF"
        Dim w_fileCDX As String = mPath1 & "PCFTIP.CDX"
        File.Delete(w_fileCDX)
        Dim w_fields As Integer = 2
        sx_CreateNew(w_file, "PCFTIP1", SDEFOX, w_fields)
        sx_CreateField("T_CODE", "C", 1, 0)
        sx_CreateField("T_NAME", "C", 35, 0)
        sx_CreateExec()
        sx_Close()

        sx_Use(w_file, "pcftip", OPEN_EXCLUSIVE, SDEFOX)
        sx_IndexTag(w_fileCDX, "PCFTMP1", "T_CODE", 0, 0, "")
        sx_Close()
    End Function
    '
    Public Function xCreatePCFMSG()
        w_file = mPath1 & "PCFMSG.DBF"
        Dim w_fileCDX As String = mPath1 & "PCFMSG.CDX"
        File.Delete(w_fileCDX)
        Dim w_fields As Integer = 8
        sx_CreateNew(w_file, "PCFMSG1", SDEFOX, w_fields)
        sx_CreateField("P_FROM", "C", 4, 0)
        sx_CreateField("P_FROM_NM", "C", 30, 0)
        sx_CreateField("P_PC", "C", 12, 0)
        sx_CreateField("P_DATE", "D", 8, 0)
        sx_CreateField("P_TIME", "C", 8, 0)
        sx_CreateField("P_TO", "C", 120, 0)
        sx_CreateField("P_ASSUNTO", "C", 50, 0)
        sx_CreateField("P_TEXTO", "C", 254, 0)
        sx_CreateExec()
        sx_Close()

        sx_Use(w_file, "PCFMSG", OPEN_EXCLUSIVE, SDEFOX)
        ' DTOS turns the date into yyyymmdd text, so the joined keys sort by sender and then by
        ' date in time order.
        sx_IndexTag(w_fileCDX, "PCFMSG1", "P_FROM+DTOS(P_DATE)", 0, 0, "")
        sx_IndexTag(w_fileCDX, "PCFMSG2", "DTOS(P_DATE)+P_FROM", 0, 0, "")
        sx_Close()
    End Function
    '
    Public Function xCreatePCFSMS()
        w_file = mPath1 & "PCFSMS.DBF"
        Dim w_fileCDX As String = mPath1 & "PCFSMS.CDX"
        File.Delete(w_fileCDX)
        Dim w_fields As Integer = 12
        sx_CreateNew(w_file, "PCFSMS1", SDEFOX, w_fields)
        sx_CreateField("S_OPER", "C", 4, 0)
        sx_CreateField("S_DATE", "D", 8, 0)
        sx_CreateField("S_TIME", "C", 8, 0)
        sx_CreateField("S_CONTA", "C", 12, 0)
        sx_CreateField("S_CLIENT", "C", 8, 0)
        sx_CreateField("S_NAME", "C", 35, 0)
        sx_CreateField("S_NUMERO", "C", 12, 0)
        sx_CreateField("S_ASSUNTO", "C", 50, 0)
        sx_CreateField("S_TEXTO", "C", 160, 0)
        ' Numeric with 3 decimals, within a width of 12.
        sx_CreateField("S_CUSTO", "N", 12, 3)
        sx_CreateField("S_ACTIVITY", "C", 8, 0)
        sx_CreateField("S_SMSID", "C", 50, 0)
        sx_CreateExec()
        sx_Close()

        sx_Use(w_file, "PCFSMS", OPEN_EXCLUSIVE, SDEFOX)
        ' The three tags order messages by operator, by date and time, and by client, each then by
        ' date and time.
        sx_IndexTag(w_fileCDX, "PCFSMS1", "S_OPER+DTOS(S_DATE)+S_TIME", 0, 0, "")
        sx_IndexTag(w_fileCDX, "PCFSMS2", "DTOS(S_DATE)+S_TIME", 0, 0, "")
        sx_IndexTag(w_fileCDX, "PCFSMS3", "S_CLIENT+DTOS(S_DATE)+S_TIME", 0, 0, "")
        sx_Close()
    End Function
    '
    Public Function xLimpaVirtuais()
        XUSE(fPCFBOB, "RW")
        sx_SetOrder(sx_TagArea("PCFBOBB"))
        Dim z As Object
        ' Bob selects key "X" and Pec selects key "Y".
        If mSubFunction1 = "Bob" Then
            z = "X"
        ElseIf mSubFunction1 = "Pec" Then
            z = "Y"
        End If
        sx_Seek(z)
        While sx_Eof() = 0
            ' Each record is locked before it is written.
            sx_Rlock(sx_RecNo)
            sx_PutDouble("B_VCORTES", 0)
            sx_PutString("B_VIND", " ")
            ' Re-seeks the same key after each write instead of skipping, so each pass starts
            ' again at the first entry the tag holds for that key, and the loop ends only when
            ' that leaves the table at end of file.
            sx_Seek(z)
        End While
        sx_Close()
    End Function

End Module
