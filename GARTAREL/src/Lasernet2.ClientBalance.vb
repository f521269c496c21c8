' Works out a client's balance from three shared tables, sums the open value of a client's order
' lines, and copies one quotation header into a new temporary table. Each routine opens a table
' with xUSE, picks an index tag and seeks to the client key. It then walks the records with
' sx_Skip until the key changes or the file ends, and closes the area. xBalance returns the total
' and also sets the module values mBalance, mBalance1 and mBalance2. xCriaOrcHeader needs
' mPointer1, mNumber and mStatus set before the call, and it sets mType, mDocTp and mATCUD.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Runtime.CompilerServices
Imports Infragistics.Win.UltraWinToolbars
Imports System.IO
Imports Infragistics.Win.UltraWinGrid
Imports C1.C1Pdf
Imports System.DirectoryServices
Imports Microsoft.Office.Interop.Word
Imports QRCoder
Imports C1.Win.C1FlexGrid
Imports Infragistics.Win.UltraWinEditors
Imports System.Reflection
Imports Infragistics.Win.Misc


Imports Apollo.ApolloAPI
Imports System.Net.Mail

Partial Module Lasernet2

    '--------------------------------------------------------------------------------
    Public Function xBalance(ByVal mCliNum)
        Dim x As Double
        Dim mP, mP1, mP2, mA, mA1, mA2, mRev, mRev1, mRev2, mEnc, mEnc1, mEnc2 As Object
        Dim mEntryDate, mI, mRecvd As Object

        mP = 0.0 : mP1 = 0.0 : mP2 = 0.0

        ' Ledger pass: types L, R, V, B and X add L_VALUE and types D, A and Y subtract it. An
        ' empty L_TYPE makes InStr return 1, so such a record counts as an addition. For example,
        ' L 100 followed by D 30 gives 70.
        xUSE(fPCFLET, "SHARE")
        sx_SetOrder(sx_TagArea("PCFLET3"))
        sx_Seek(mCliNum)
        ' The key is tested before Eof, and the loop ends at the first record that belongs to
        ' another client. This relies on the PCFLET3 order keeping each client's records together.
        Do While sx_GetString("L_CLIENT") = mCliNum And Not (sx_Eof())
            mEntryDate = xx_GetDateString("L_ENTRY_DT")
            ' Only for this one mContrib value are amounts split at a fixed cutoff date: entries
            ' on or before it go to mP1 and later ones to mP2. For every other contributor the
            ' amounts go to mP, and mP1 and mP2 stay at zero.
            If Trim(mContrib) = "502884347" Then
                If mEntryDate <= DateSerial(2012, 3, 31) Then
                    If InStr("LRVBX", sx_GetString("L_TYPE")) > 0 Then
                        mP1 = mP1 + sx_GetDouble("L_VALUE")
                    ElseIf InStr("DAY", sx_GetString("L_TYPE")) > 0 Then
                        mP1 = mP1 - sx_GetDouble("L_VALUE")
                    End If
                Else
                    If InStr("LRVBX", sx_GetString("L_TYPE")) > 0 Then
                        mP2 = mP2 + sx_GetDouble("L_VALUE")
                    ElseIf InStr("DAY", sx_GetString("L_TYPE")) > 0 Then
                        mP2 = mP2 - sx_GetDouble("L_VALUE")
                    End If
                End If
            Else
                If InStr("LRVBX", sx_GetString("L_TYPE")) > 0 Then
                    mP = mP + sx_GetDouble("L_VALUE")
                ElseIf InStr("DAY", sx_GetString("L_TYPE")) > 0 Then
                    mP = mP - sx_GetDouble("L_VALUE")
                End If
            End If
            sx_Skip(1)
        Loop
        sx_Close()

        ' mP is rebuilt from the two parts so that the overall total matches the split totals.
        If Trim(mContrib) = "502884347" Then
            mP = mP1 + mP2
        End If

        mA = 0.0 : mA1 = 0.0 : mA2 = 0.0

        ' Receipts pass: only type P records whose due date is today or later are counted. These
        ' go only to mA, because mA1 and mA2 are never filled, so the split balances leave out
        ' receipts.
        xUSE(fPCFREC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFREC1"))
        sx_Seek(mCliNum)
        Do While sx_GetString("R_CLIENT") = mCliNum And Not (sx_Eof())
            If sx_GetString("R_TYPE") = "P" Then
                If xx_GetDateString("R_VENC_DT") >= Today Then
                    mA = mA + sx_GetDouble("R_VALUE")
                End If
            End If
            sx_Skip(1)
        Loop
        sx_Close()

        mRev = 0.0 : mRev1 = 0.0 : mRev2 = 0.0 : mEnc = 0.0 : mEnc1 = 0.0 : mEnc2 = 0.0

        xUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT2"))
        sx_Seek(mCliNum)
        ' Invoice pass: types F, C and D with status B or X add their liquid total minus the
        ' amount received. Type G with status A or B adds its full total to the mEnc sums instead.
        Do While sx_GetString("F_CLIENT") = mCliNum And Not (sx_Eof())
            If InStr("FCD", sx_GetString("F_TYPE")) > 0 And InStr("BX", sx_GetString("F_STATUS")) > 0 Then

                mI = xx_GetDateString("F_INV_DT")
                mTotLiq = sx_GetDouble("F_TOTLIQ")
                ' A currency other than EUR is converted by dividing by mEscEcu and rounding to
                ' two places. For example, 1000 with mEscEcu 4 gives 250.00. This conversion
                ' happens before the sign flip and is applied to F_TOTLIQ only, not to F_RECVD.
                If Not (sx_GetString("F_MOEDA") = "EUR") Then
                    mTotLiq = Round(mTotLiq / mEscEcu, 2)
                End If
                ' Type "C" is subtracted with what was received on it, so a credit of 50 with 20
                ' received adds -30.
                If sx_GetString("F_TYPE") = "C" Then
                    mTotLiq = mTotLiq * -1
                End If
                mRecvd = sx_GetDouble("F_RECVD")
                If sx_GetString("F_TYPE") = "C" Then mRecvd = mRecvd * -1
                ' For F or D, a total of 100 with 40 received adds 60.
                x = mTotLiq - mRecvd
                If Trim(mContrib) = "502884347" Then
                    If mI <= DateSerial(2012, 3, 31) Then
                        mRev1 = mRev1 + x
                    Else
                        mRev2 = mRev2 + x
                    End If
                Else
                    mRev = mRev + x
                End If
            End If
            ' The type G sums take F_TOTLIQ as stored, with no currency conversion and nothing
            ' subtracted for amounts received.
            If sx_GetString("F_TYPE") = "G" And InStr("AB", sx_GetString("F_STATUS")) > 0 Then
                mI = xx_GetDateString("F_INV_DT")
                If Trim(mContrib) = "502884347" Then
                    If mI <= DateSerial(2012, 3, 31) Then
                        mEnc1 = mEnc1 + sx_GetDouble("F_TOTLIQ")
                    Else
                        mEnc2 = mEnc2 + sx_GetDouble("F_TOTLIQ")
                    End If
                Else
                    mEnc = mEnc + sx_GetDouble("F_TOTLIQ")
                End If
            End If
            sx_Skip(1)
        Loop
        sx_Close()

        If Trim(mContrib) = "502884347" Then
            mRev = mRev1 + mRev2
            mEnc = mEnc1 + mEnc2
        End If

        ' Only the final sums are rounded. For contributors without the split, mBalance1 and
        ' mBalance2 come out as zero.
        mBalance = Round(mRev + mEnc + mA + mP, 2)
        mBalance1 = Round(mRev1 + mEnc1 + mA1 + mP1, 2)
        mBalance2 = Round(mRev2 + mEnc2 + mA2 + mP2, 2)
        xBalance = mBalance

    End Function
    '--------------------------------------------------------------------------------
    Public Function xEncOpen(ByVal xNum, ByVal xCli)
        ' Sums the value still to be delivered on a client's lines that have status A. The key "A"
        ' plus the client matches the PCFICL4 seek. When xNum is not blank, lines of order xNum
        ' are skipped, so the caller gets the open total of the client's other orders.
        Dim x, xQuant, xValue, xD1, xD2, xD3, xD4, xIVA As Object

        x = 0.0

        xUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL4"))
        sx_Seek("A" + xCli)
        ' The loop stops as soon as the status or the client changes, or at end of file.
        Do While sx_GetString("I_STATUS") = "A" And sx_GetString("I_CLIENT") = xCli And sx_Eof() = 0
            If Not (Len(Trim(xNum)) > 0 And sx_GetString("I_NUMBER") = xNum) Then
                ' Only the undelivered quantity is valued, so lines that are fully delivered add
                ' zero.
                xQuant = sx_GetDouble("I_QUANT") - sx_GetDouble("I_ENTREGUE")
                xValue = xQuant * sx_GetDouble("I_UNIT")
                ' The four discounts are applied one after another, each to what is left after the
                ' previous one. Two 10% discounts on 100 give 81, not 80. VAT is then added to the
                ' discounted value, so 81 at 23% becomes 99.63.
                xD1 = xValue * sx_GetDouble("I_DESCT") / 100
                xValue = xValue - xD1
                xD2 = xValue * sx_GetDouble("I_DESCT2") / 100
                xValue = xValue - xD2
                xD3 = xValue * sx_GetDouble("I_DESCT3") / 100
                xValue = xValue - xD3
                xD4 = xValue * sx_GetDouble("I_DESCT4") / 100
                xValue = xValue - xD4

                xIVA = xValue * sx_GetDouble("I_IVA") / 100
                xValue = xValue + xIVA
                x = x + xValue
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        ' Lines are added without rounding, and only the final sum is rounded.
        x = Round(x, 2)
        xEncOpen = x

    End Function

    Public Function xCriaOrcHeader()
        Dim x, y As Object, xTempArea, xArea1, xArea2, xArea3, xArea4, xArea5, xArea6, xArea7, xArea8, xArea9, xArea10, xArea11, xArea12, xArea13, xArea14 As Object
        Dim xArea31, xArea32, xArea33, xArea34, xArea35, xArea36, xArea37, xArea38, xArea39, xArea40 As Object, xArea41, xArea42, xArea43, xArea44 As Object
        Dim xArea45, xArea46, xArea47, xArea48, xArea49, xArea50, xArea51, xArea52, xArea53, xArea54, xArea55, xArea56, xArea57, xArea58 As Object
        ' Any old temporary file is deleted first, so that sx_CopyStructure creates a new, empty
        ' table with the quotation table's fields.
        y = mTempFolder & "F0000ORC.DBF"
        If File.Exists(y) Then
            File.Delete(y)
        End If
        xUSE(fPCFORC, "SHARE")
        sx_CopyStructure(y, "F0000ORC")
        ' All work areas are closed before the source table is opened again in shared mode and the
        ' copy is opened exclusively.
        sx_CloseAll()

        x = xUSE(fPCFORC, "SHARE")
        xTempArea = sx_Use(y, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_Select(x)
        ' mPointer1 must hold the record number of the quotation to copy. Every field below is
        ' read from that record.
        sx_Go(mPointer1)

        ' All fields are read into locals before the temporary area is selected, because
        ' sx_GetString reads from whichever area is currently selected.
        xArea31 = sx_GetString("K_ORCAM")
        xArea32 = sx_GetString("K_NAME")
        xArea33 = sx_GetString("K_CLIENT")
        xArea34 = sx_GetString("K_ORC_DT")
        xArea35 = sx_GetString("K_REF")
        xArea36 = sx_GetString("K_COMM_1")
        xArea37 = sx_GetString("K_COMM_2")
        xArea38 = sx_GetString("K_COMM_3")
        xArea39 = sx_GetString("K_VALID")
        xArea40 = sx_GetString("K_DAYS_PP")
        xArea41 = sx_GetString("K_INCID00")
        xArea42 = sx_GetString("K_INCID05")
        xArea43 = sx_GetString("K_INCID06")
        xArea44 = sx_GetString("K_INCID12")
        xArea45 = sx_GetString("K_INCID13")
        xArea46 = sx_GetString("K_INCID16")
        xArea47 = sx_GetString("K_INCID19")
        xArea48 = sx_GetString("K_INCID20")
        xArea49 = sx_GetString("K_INCID21")
        xArea50 = sx_GetString("K_INCID23")
        xArea51 = sx_GetString("K_DEPT")
        xArea52 = sx_GetString("K_PEDE_DT")
        xArea53 = sx_GetString("K_FAX")
        xArea54 = sx_GetString("K_PHONE")
        xArea55 = sx_GetString("K_EMAIL")
        xArea56 = sx_GetString("K_IVA")
        xArea57 = sx_GetString("K_TOTLIQ")
        xArea58 = sx_GetString("K_GROSS")
        xArea1 = sx_GetString("K_TOTDES")
        xArea2 = sx_GetString("K_VEND")
        xArea3 = sx_GetString("K_MOEDA")
        xArea4 = sx_GetString("K_OBS_EXT")
        xArea5 = sx_GetString("K_CONTACT")
        xArea6 = sx_GetString("K_ADDR_1")
        xArea7 = sx_GetString("K_ADDR_2")
        xArea8 = sx_GetString("K_CITY")
        xArea9 = sx_GetString("K_POSTAL")
        xArea10 = sx_GetString("K_PTL_NM")
        xArea11 = sx_GetString("K_COUNTRY")
        xArea12 = sx_GetString("K_SIN")
        xArea13 = sx_GetString("K_SERIE")
        xArea14 = sx_GetString("K_HASH")

        sx_Select(xTempArea)
        ' A blank record is appended to the temporary table, and each saved field is written into
        ' it under the same name.
        sx_AppendBlank()

        sx_PutString("K_ORCAM", xArea31)
        sx_PutString("K_NAME", xArea32)
        sx_PutString("K_CLIENT", xArea33)
        sx_PutString("K_ORC_DT", xArea34)
        sx_PutString("K_REF", xArea35)
        sx_PutString("K_COMM_1", xArea36)
        sx_PutString("K_COMM_2", xArea37)
        sx_PutString("K_COMM_3", xArea38)
        sx_PutString("K_VALID", xArea39)
        sx_PutString("K_DAYS_PP", xArea40)
        sx_PutString("K_INCID00", xArea41)
        sx_PutString("K_INCID05", xArea42)
        sx_PutString("K_INCID06", xArea43)
        sx_PutString("K_INCID12", xArea44)
        sx_PutString("K_INCID13", xArea45)
        sx_PutString("K_INCID16", xArea46)
        sx_PutString("K_INCID19", xArea47)
        sx_PutString("K_INCID20", xArea48)
        sx_PutString("K_INCID21", xArea49)
        sx_PutString("K_INCID23", xArea50)
        sx_PutString("K_DEPT", xArea51)
        sx_PutString("K_PEDE_DT", xArea52)
        sx_PutString("K_FAX", xArea53)
        sx_PutString("K_PHONE", xArea54)
        sx_PutString("K_EMAIL", xArea55)
        sx_PutString("K_IVA", xArea56)
        sx_PutString("K_TOTLIQ", xArea57)
        sx_PutString("K_GROSS", xArea58)
        sx_PutString("K_TOTDES", xArea1)
        sx_PutString("K_VEND", xArea2)
        sx_PutString("K_MOEDA", xArea3)
        sx_PutString("K_OBS_EXT", xArea4)
        sx_PutString("K_CONTACT", xArea5)
        sx_PutString("K_ADDR_1", xArea6)
        sx_PutString("K_ADDR_2", xArea7)
        sx_PutString("K_CITY", xArea8)
        sx_PutString("K_POSTAL", xArea9)
        sx_PutString("K_PTL_NM", xArea10)
        sx_PutString("K_COUNTRY", xArea11)
        sx_PutString("K_SIN", xArea12)
        sx_PutString("K_SERIE", xArea13)
        sx_PutString("K_HASH", xArea14)

        mType = "O"
        mDocTp = "OR"

        Dim xNo, xAno, xUnico As Object
        ' mNumber is split into its first three characters and the five characters that follow.
        ' For example, "ABC12345" gives xNo "ABC", xAno "12345" and xUnico "O?ABC/12345".
        xNo = Mid(mNumber, 1, 3)
        xAno = Mid(mNumber, 4, 5)
        xUnico = mType + "?" + xNo + "/" + xAno

        ' mATCUD is the trimmed K_SERIE, a hyphen, and the trimmed xAno. With K_SERIE "S1" and the
        ' number above, it is "S1-12345".
        mATCUD = Trim(xArea13) & "-" & Trim(xAno)

        If mStatus = "D" Then
            xStatus = "A"
        Else
            xStatus = "N"
        End If

        sx_PutString("K_UNICO", Trim(xUnico))
        sx_PutString("K_ATCUD", mATCUD)

        ' The appended record is committed before all areas are closed, so the copy holds the
        ' header together with K_UNICO and K_ATCUD.
        sx_Commit()

        sx_CloseAll()

    End Function
    '--------------------------------------------------------------------------------

End Module
