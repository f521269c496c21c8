' Builds a temporary table of quotes or follow-up contacts and prints it through a report chosen
' by the selected option. The Load handler fills the client and seller lists and sets the default
' date range. btnPrint_Click stores the temporary file path in the w_file field and calls a create
' routine (xCriaTempFile2 or xCriaTempFile3) and then the matching extract routine (xExtraiDados2
' or xExtraiDados3). Each extract routine reads the w_file field and filters rows by the date
' range and the optional client and seller codes. The report path and title are set before the
' CRPrint dialog opens, and the form disposes itself afterwards.
Option Strict Off
Option Explicit On

Imports System.IO

Imports Apollo.ApolloAPI

Public Class PCFK42_Print_FollowUps
    ''' <summary>
    ''' Full path of the temporary table without extension; set in btnPrint_Click and read by both
    ''' extract routines, so it must be set before either runs.
    ''' </summary>
    Dim w_file As String

    Private Sub PCFK42_Print_FollowUps_Load(sender As Object, e As EventArgs) Handles Me.Load

        sCliCode.Items.Clear()
        XUSE(Dranovik1.fNORVALIA, "SHARE")

        ' Rows are added in the order of the NORVALIA1 tag, so the list follows that index rather
        ' than physical record order.
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        End While
        sx_Close()

        sVendCode.Items.Clear()
        XUSE(Dranovik1.fPCFVEN, "SHARE")

        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        End While
        sx_Close()


        ' The default start is day 1 of the month that falls 30 days before today; if today is the
        ' 10th, that is the 1st of the previous month.
        sDateFrom.Text = "1 /" & Month(DateAdd(DateInterval.Day, -30, Today)) & "/" & Year(DateAdd(DateInterval.Day, -30, Today))
        sDateTo.Text = Today
        sMapType3.Checked = True

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Public Function xCriaTempFile2(ByRef w_file As String)

        xCriaTempFile2 = Nothing

        ' Deleting both the table and its index file lets sx_CreateNew start from an empty file;
        ' File.Delete does not throw when the file is absent.
        File.Delete(w_file & ".DBF")
        File.Delete(w_file & ".CDX")

        Dim w_fStruct_area As Object

        Dim mNumFields As Integer
        mNumFields = 11

        ' The field count passed here must match the sx_CreateField calls below: 11.
        w_fStruct_area = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, mNumFields)

        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("DATA", "D", 8, 0)

        sx_CreateField("CONTACT", "C", 50, 0)
        sx_CreateField("TEL", "C", 20, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("LIQ", "N", 12, 2)
        sx_CreateField("FLUPS", "N", 5, 0)
        sx_CreateField("SIT", "C", 1, 0)

        ' The table is closed after creation so the extract routine can reopen it with
        ' OPEN_EXCLUSIVE.
        sx_CreateExec()
        sx_Close()

    End Function

    Public Function xCriaTempFile3(ByRef w_file As String)

        xCriaTempFile3 = Nothing

        File.Delete(w_file & ".DBF")
        File.Delete(w_file & ".CDX")

        Dim w_fStruct_area As Object

        Dim mNumFields As Integer
        ' This count must equal the 16 sx_CreateField calls below.
        mNumFields = 16

        w_fStruct_area = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, mNumFields)

        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("HOUR", "C", 5, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)

        sx_CreateField("MEIO", "C", 1, 0)
        sx_CreateField("CONTACT", "C", 50, 0)
        sx_CreateField("TEL", "C", 20, 0)
        sx_CreateField("RESULT", "C", 30, 0)
        sx_CreateField("OBS", "C", 254, 0)
        sx_CreateField("SDATE", "D", 8, 0)
        sx_CreateField("SEGUE", "C", 1, 0)

        sx_CreateField("SIT", "C", 1, 0)
        sx_CreateField("OPER", "C", 4, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("LIQ", "N", 12, 2)

        sx_CreateExec()
        sx_Close()

    End Function


    Public Function xExtraiDados2()

        xExtraiDados2 = Nothing

        ' XUSE leaves the opened table current, so sx_SetOrder applies to it; the returned area is
        ' used later to switch back with sx_Select.
        Dim mArea1 = XUSE(Dranovik1.fPCFORC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFORC3"))

        Dim mCount = sx_RecCount()

        Dim mArea3 = XUSE(Dranovik1.fPCFFLU, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFLU2"))

        ' The temporary table is opened by the w_file field, not by a parameter.
        Dim mArqTemp2 = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)

        sx_Select(mArea1)
        sx_GoTop()
        ' Soft seek lands on the first key at or after the start date, so the scan starts even
        ' without an exact match; it is turned off again so the follow-up seeks below fail on a
        ' missing number.
        sx_SetSoftSeek(True)
        sx_Seek(DTOS(sDateFrom.Text))
        sx_SetSoftSeek(False)

        Dim mRead = 0
        Dim mRecsTmp = 0

        UltraProgressBar1.Visible = True
        ' Maximum is taken from the record count of the whole table, so the bar may not fill
        ' during the scan; the end of the routine forces it full. With 1234 records it is
        ' CInt(24.68) = 25, advanced once every 50 reads.
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = CInt(mCount / 50)

        Dim lastdate = DTOS(xx_GetDateString("K_ORC_DT"))
        Dim limdate = DTOS(sDateTo.Text)

        ' The scan stops at the first record whose K_DATE is past the end date, which relies on
        ' the PCFORC3 order sorting by that date.
        While DTOS(xx_GetDateString("K_DATE")) <= DTOS(sDateTo.Text) And sx_Eof() = 0

            mRead += 1
            If mRead Mod 50 = 0 Then
                UltraProgressBar1.Value = CInt(mRead / 50)
                UltraProgressBar1.Refresh()
            End If

            Dim mSdate = xx_GetDateString("K_ORC_DT")

            mStatus = sx_GetString("K_STATUS")
            Dim mCli = sx_GetString("K_CLIENT")
            mVend = sx_GetString("K_VEND")

            Dim mOK As Boolean = True

            If mStatus <> "B" Then
                mOK = False

            ElseIf DTOS(mSdate) < DTOS(sDateFrom.Text) Or DTOS(mSdate) > DTOS(sDateTo.Text) Then
                mOK = False

            ElseIf Today < DateAdd(DateInterval.Day, 15, mSdate) Then
                mOK = False

            ElseIf Len(Trim(sCliCode.Text)) <> 0 And sCliCode.Text <> mCli Then
                mOK = False

            ElseIf Len(Trim(sVendCode.Text)) <> 0 And sVendCode.Text <> mVend Then
                mOK = False

            End If

            If mOK = True Then

                mNumber = sx_GetString("K_ORCAM")

                Dim mCountFol = 0
                Dim mAchou = False
                sx_Select(mArea3)
                sx_Seek(mNumber)
                ' Every follow-up for the quote is counted, but mAchou is overwritten on each one,
                ' so only the last follow-up read decides. If it has an F_SDATE after today, or
                ' there are no follow-ups, the quote is written.
                While sx_GetString("F_ORCAM") = mNumber And sx_Eof() = 0

                    mCountFol += 1
                    If DTOS(xx_GetDateString("F_SDATE")) > DTOS(Today) Then
                        mAchou = False
                    Else
                        mAchou = True
                    End If

                    sx_Skip(1)
                End While

                If mAchou = False Then

                    ' The quote area must be selected again because the follow-up loop left PCFFLU
                    ' current.
                    sx_Select(mArea1)

                    mCliName = sx_GetString("K_NAME")
                    Dim mContact = sx_GetString("K_CONTACT")
                    Dim mTel = sx_GetString("K_PHONE")
                    ' The stored value is K_TOTLIQ minus K_IVA.
                    mLiq = sx_GetDouble("K_TOTLIQ") - sx_GetDouble("K_IVA")

                    sx_Select(mArqTemp2)
                    sx_AppendBlank()

                    sx_PutString("CLIENTE", mCli)

                    sx_PutString("NOME", mCliName)

                    sx_PutString("NUMERO", mNumber)
                    sx_PutDateString("DATA", mSdate)
                    ' With a date string in dd/mm/yyyy form, characters 7 to 10 and 4 to 5 give
                    ' "yyyy/mm", which fills the 7-character MES field.
                    Dim mMes = Mid(mSdate, 7, 4) & "/" & Mid(mSdate, 4, 2)
                    sx_PutString("MES", mMes)

                    sx_PutString("SIT", mStatus)
                    sx_PutString("VEND", mVend)

                    sx_PutString("CONTACT", mContact)
                    sx_PutString("TEL", mTel)
                    sx_PutDouble("LIQ", mLiq)
                    sx_PutDouble("FLUPS", mCountFol)
                    sx_Commit()
                    mRecsTmp += 1

                End If

            End If

            ' The quote area is selected before skipping, because the temporary or follow-up area
            ' may be current after the writes.
            sx_Select(mArea1)
            sx_Skip(1)

        End While

        ' Closing every area, the temporary table included, releases the exclusive lock before the
        ' report is shown.
        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        MsgBox("Extraiu " & mRecsTmp & " registos", MsgBoxStyle.Information)

    End Function

    Public Function xExtraiDados3()

        xExtraiDados3 = Nothing

        Dim mArea1 = XUSE(Dranovik1.fPCFORC, "SHARE")
        ' PCFORC1 is used for the seek on F_ORCAM below, so quotes are looked up by number.
        sx_SetOrder(sx_TagArea("PCFORC1"))

        Dim mCount = sx_RecCount()

        Dim mArea3 = XUSE(Dranovik1.fPCFFLU, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFLU1"))

        Dim mArqTemp2 = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)

        sx_Select(mArea3)
        sx_GoTop()

        Dim mRead = 0
        Dim mRecsTmp = 0

        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = CInt(sx_RecCount() / 50)

        ' Every follow-up record is read, so the progress maximum here matches the number of
        ' reads.
        While sx_Eof() = 0

            mRead += 1
            If mRead Mod 50 = 0 Then
                UltraProgressBar1.Value = CInt(mRead / 50)
                UltraProgressBar1.Refresh()
            End If

            Dim mCli = sx_GetString("F_CLIENT")
            mOper = sx_GetString("F_OPER")
            Dim mDate = xx_GetDateString("F_DATE")

            Dim mOK As Boolean = True

            Dim mDateFrom = DTOS(sDateFrom.Text)
            Dim mDateTo = DTOS(sDateTo.Text)

            If DTOS(mDate) < DTOS(sDateFrom.Text) Or DTOS(mDate) > DTOS(sDateTo.Text) Then
                mOK = False
            End If

            If Len(Trim(sCliCode.Text)) <> 0 And sCliCode.Text <> mCli Then
                mOK = False
            End If

            ' The seller filter is compared with the operator code F_OPER of the follow-up.
            If Len(Trim(sVendCode.Text)) <> 0 And sVendCode.Text <> mOper Then
                mOK = False
            End If

            If mOK = True Then

                mNumber = sx_GetString("F_ORCAM")
                Dim mHour = sx_GetString("F_HOUR")
                Dim mMeio = sx_GetString("F_MEIO")
                Dim mContact = sx_GetString("F_CONTACT")
                Dim mTel = sx_GetString("F_TEL")
                mResult = sx_GetString("F_RESULT")
                Dim mObs = sx_GetString("F_OBS")
                Dim mSegue = sx_GetString("F_SEGUE")
                Dim mSdate = xx_GetDateString("F_SDATE")

                sx_Select(mArea1)
                sx_Seek(mNumber)
                ' With soft seek off, a missing quote number leaves the table at EOF; such rows
                ' are still written, with a blank name, status "?" and value 0.
                If sx_Eof() = 0 Then
                    mCliName = sx_GetString("K_NAME")
                    mStatus = sx_GetString("K_STATUS")
                    mLiq = sx_GetDouble("K_TOTLIQ") - sx_GetDouble("K_IVA")
                Else
                    mCliName = ""
                    mStatus = "?"
                    mLiq = 0
                End If

                sx_Select(mArqTemp2)
                sx_AppendBlank()

                sx_PutString("CLIENTE", mCli)

                sx_PutString("NOME", mCliName)

                sx_PutString("NUMERO", mNumber)
                sx_PutDateString("DATA", mDate)
                Dim mMes = Mid(mDate, 7, 4) & "/" & Mid(mDate, 4, 2)
                sx_PutString("MES", mMes)

                sx_PutString("SIT", mStatus)
                sx_PutString("OPER", mOper)

                sx_PutString("HOUR", mHour)
                sx_PutString("MEIO", mMeio)
                sx_PutString("CONTACT", mContact)
                sx_PutString("TEL", mTel)
                sx_PutString("RESULT", mResult)
                sx_PutString("OBS", mObs)
                sx_PutString("SEGUE", mSegue)
                sx_PutDateString("SDATE", mSdate)

                sx_PutDouble("LIQ", mLiq)
                sx_Commit()
                mRecsTmp += 1

            End If

            ' The follow-up area is selected before skipping because the quote lookup and the
            ' append changed the current area.
            sx_Select(mArea3)
            sx_Skip(1)

        End While

        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        MsgBox("Extraiu " & mRecsTmp & " registos", MsgBoxStyle.Information)

    End Function

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click

        ' If neither option is checked, no table is built and mReport keeps whatever value it
        ' already had.
        If sMapType2.Checked = True Then

            w_file = Dranovik1.mTempFolder & "T0000K42B"

            xCriaTempFile2(w_file)

            xExtraiDados2()

            mReport = mPath8 & "CR_PCFK42B_FollowUps.rpt"
            mRepName = "Orçamentos para Follow Up"
        ElseIf sMapType3.Checked = True Then

            w_file = Dranovik1.mTempFolder & "T0000K42C"

            xCriaTempFile3(w_file)

            xExtraiDados3()

            mReport = mPath8 & "CR_PCFK42C_FollowUps.rpt"
            mRepName = "Lista de Follow Ups"
        End If

        ' These values are reset before the CRPrint dialog opens.
        mSelectedSort = ""
        mSubRep = ""

        mPrtFilter = ""

        mChangeSeq = True

        Cursor = Cursors.Default

        ' The report file is checked only after extraction, so a missing report still leaves a
        ' fully built temporary table.
        If File.Exists(mReport) = False Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Return
        End If

        Dim nForm1 As New CRPrint
        nForm1.ShowDialog()
        nForm1.Dispose()

        Me.Dispose()

    End Sub
End Class
