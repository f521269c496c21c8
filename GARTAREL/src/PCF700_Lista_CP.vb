' Builds a supplier payables listing. On print, a scratch dBase table is recreated and then filled
' by scanning payment records through the form's filters. The result is handed to a report form
' through fields on Dranovik1. Control runs btnPrint_Click, then xCriaTempFile, then xExtraiDados,
' with w_file carrying the temp path between them. The supplier combo has two modes told apart
' only by its width: narrow holds codes, and wide holds name followed by code; CliControl_Click
' toggles them, while xPosForn and sDate_Enter turn a chosen name back into an 8-character code.
' Every sx_ call acts on whichever work area was last opened or selected, so the order of opens
' and selects matters.
Imports Apollo.ApolloAPI

Public Class PCF700_Lista_CP
    ''' <summary>
    ''' The two widths double as mode flags: mWid1 means code mode and mWid2 means name mode, and
    ''' the handlers compare Width with them exactly.
    ''' </summary>
    Dim mWid1 As Integer = 104
    Dim mWid2 As Integer = 312
    Dim mTop1 As Integer = 80
    Dim mTop2 As Integer = 104
    Dim mLef As Integer = 208
    Dim mRig As Integer = 412
    ''' <summary>
    ''' Temp file base path without extension, set in btnPrint_Click and reopened by xExtraiDados.
    ''' </summary>
    Dim w_file As String


    Private Sub PCF700_Lista_CP_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' On load the list holds bare supplier codes in PCFFOR1 order, and the defaults select
        ' unpaid items of all three document groups.
        sFornCode.Items.Clear()

        XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))

        sx_GoTop()
        Do While sx_Eof() = 0
            sFornCode.Items.Add(sx_GetString("F_SUPPLIER"))
            sx_Skip(1)
        Loop
        sx_Close()

        sDate.Value = Today
        sNpago.Checked = True
        sPago.Checked = False
        sForn.Checked = True
        sDiv.Checked = True
        sLet.Checked = True

        sMapName.Text = "Lista de Contas a Pagar em  " + CStr(Today)

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

        Me.Dispose()

    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor

        ' Forces narrow mode so the combo text is read as a code when xExtraiDados applies the
        ' supplier filter.
        sFornCode.Width = mWid1

        Dranovik1.mPrtFilter = ""
        Dranovik1.mRepName = sMapName.Text

        w_file = Dranovik1.mTempFolder + "T0000700"

        ' The table must exist and be indexed before xExtraiDados opens it by path and selects
        ' TmpCdx1.
        xCriaTempFile(w_file)
        xExtraiDados()

        Dranovik1.mReport = Dranovik1.mPath8 + "CR_PCF700.rpt"

        Dranovik1.mSubRep = ""
        Dranovik1.mPrtFilter = ""
        Dranovik1.mChangeSeq = True
        Dranovik1.mSelectedSort = "CONTA"

        Me.Cursor = Cursors.Default

        ' This check runs after extraction, so the temp table is already filled when a missing
        ' report stops the print.
        If IO.File.Exists(Dranovik1.mReport) = False Then
            MsgBox("O mapa " + Dranovik1.mReport + " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim x As New CRPrint
        Dim PRINT_FRM As CRPrint = New CRPrint()
        PRINT_FRM.ShowDialog()
        PRINT_FRM.Dispose()
        x.Dispose()

        Me.Dispose()

    End Sub

    Function xCriaTempFile(ByRef w_file As String)

        Dim Estrutura As Object
        Dim xTab, xCdx As String
        Dim fo As Short

        xTab = w_file + ".DBF"
        ' Old DBF and CDX files are deleted so sx_CreateNew starts from an empty file each run.
        System.IO.File.Delete(xTab)
        xCdx = w_file + ".CDX"
        System.IO.File.Delete(xCdx)

        fo = 17

        Estrutura = sx_CreateNew(xTab, "Tmp", SDEFOX, fo)

        sx_CreateField("GRUPO", "C", 1, 0)
        sx_CreateField("TIPO_DOC", "C", 1, 0)
        sx_CreateField("CONTA", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("PERIODO", "N", 3, 0)
        sx_CreateField("VENC_DT", "D", 8, 0)
        sx_CreateField("VENC_MES", "C", 7, 0)
        sx_CreateField("PAG_DT", "D", 8, 0)
        sx_CreateField("PAG_MES", "C", 7, 0)
        sx_CreateField("SIT", "C", 6, 0)
        sx_CreateField("VALOR", "N", 12, 2)
        sx_CreateField("DESCONTO", "N", 12, 2)
        sx_CreateField("PAGO", "N", 12, 2)
        sx_CreateField("DOCUM", "C", 40, 0)
        sx_CreateField("ATRAZO", "N", 5, 0)


        sx_CreateExec()

        sx_Close()

        ' Reopened exclusively only to build the tag; the CONTA+DTOS(DATA) key groups rows by
        ' account and orders them by date within each account.
        fo = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        fo = sx_IndexTag(xCdx, "TmpCdx1", "CONTA+DTOS(DATA)", 0, 0, "")

        sx_Close()

    End Function

    Function xExtraiDados()

        Dim i, iFor, x, J, hreg As Object
        Dim s, mVlr, mVlrO, mTemFor, mTemDoc, mAcum As Object
        Dim mCli, mDat2, mDat3, mName, mDocum, mMethod, mModo, mPer, mTotal, mDiscount, mPaid, mObs As Object
        Dim mDat As Date
        Dim mSiAtraso, mErcode, mDatInt, mlanc, mMes, mPeriodo, mAno, mNome, mEncar, mImposta, mSup, mForName As Object
        Dim mMov, mLines As Object
        Dim mAtraso As Object

        Dim mStatFilt As Object

        mStatFilt = ""
        If sPago.Checked = True Then
            mStatFilt = "P"
        End If
        If sNpago.Checked = True Then
            mStatFilt = mStatFilt + "N"
        End If

        ' Collects the letters of the ticked groups; for example, Forn and Div give "FD", and a
        ' record whose P_TYPE is not among them is dropped at the InStr test.
        mTemDoc = ""
        If sForn.Checked = True Then
            mTemDoc = "F"
        End If
        If sLet.Checked = True Then
            mTemDoc = mTemDoc + "L"
        End If
        If sDiv.Checked = True Then
            mTemDoc = mTemDoc + "D"
        End If

        i = XUSE(fPCFPAY, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPAY3"))

        s = Format(sDate.Value, "yyyyMMdd")
        x = sx_RecCount()

        lExtract.Visible = True
        lExtract.Refresh()

        iFor = XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))

        ' Three areas are open at once (i for payments, iFor for suppliers, J for the temp table),
        ' so each pass must end with sx_Select(i) before sx_Skip and sx_Eof.
        J = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_Select(i)

        hreg = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0

        ' Progress moves in steps of 50 records: with 1000 records Maximum is 20, and Value
        ' reaches k at record 50k.
        UltraProgressBar1.Maximum = x / 50

        Do While sx_Eof() = 0

            hreg = hreg + 1

            If (hreg Mod 50) = 0 Then
                UltraProgressBar1.Value = hreg / 50
                UltraProgressBar1.Refresh()
            End If

            mType = sx_GetString("P_TYPE")
            mCli = sx_GetString("P_ACCOUNT")
            mName = sx_GetString("P_NAME")
            mDocum = sx_GetString("P_DOCUM")
            mMethod = sx_GetString("P_METHOD")
            mModo = sx_GetString("P_MODO")
            mPer = sx_GetDouble("P_PER")
            mTotal = sx_GetDouble("P_TOTAL")
            mDiscount = sx_GetDouble("P_DISCOUNT")
            mPaid = sx_GetDouble("P_PAID")

            ' Blank date fields become mNodate, so the date comparisons below never meet an empty
            ' string.
            mDat = IIf(Trim(sx_GetString("P_DATE")) = "", mNodate, xx_GetDateString("P_DATE"))
            mDat2 = IIf(Trim(sx_GetString("P_VENC_DT")) = "", mNodate, xx_GetDateString("P_VENC_DT"))
            mDat3 = IIf(Trim(sx_GetString("P_DATE_PAY")) = "", mNodate, xx_GetDateString("P_DATE_PAY"))

            If mModo = "ESC" Or mModo = "PTS" Then
                mTotal = Math.Round(mTotal / mEscEcu, 2)
                mDiscount = Math.Round(mDiscount / mEscEcu, 2)
                mPaid = Math.Round(mPaid / mEscEcu, 2)
            End If

            ' Method "D" flips the sign of all three amounts, so the outstanding value below keeps
            ' the same sign as the total.
            If mMethod = "D" Then
                mTotal = mTotal * -1
                mDiscount = mDiscount * -1
                mPaid = mPaid * -1
            End If

            ' Example: a total of 100 with 60 paid and 10 discount gives 30, which is "N/Pago";
            ' zero or less, including overpayment, is "Pago".
            mVlr = mTotal - (mPaid + mDiscount)

            If mVlr <= 0 Then
                mStatus = "Pago"
            Else
                mStatus = "N/Pago"
            End If
            mSiAtraso = True
            If InStr(mTemDoc, mType) <= 0 Then
                mSiAtraso = False
            End If

            If Trim(sFornCode.Text) <> "" Then
                ' The account is padded to 8 characters and compared with the first 8 of the combo
                ' text, so account "123" matches "123     " followed by any name.
                If Mid(mCli & Space(8), 1, 8) <> Mid(sFornCode.Text, 1, 8) Then
                    mSiAtraso = False
                End If
            End If

            ' When only one of paid or unpaid is ticked, the other status is dropped; with both or
            ' neither ticked, these two tests keep every status.
            If sPago.Checked = True And sNpago.Checked = False And mStatus = "N/Pago" Then
                mSiAtraso = False
            End If

            If sPago.Checked = False And sNpago.Checked = True And mStatus = "Pago" Then
                mSiAtraso = False
            End If

            If mDat > sDate.Value Then
                mSiAtraso = False
            End If

            ' A paid item is excluded when its payment date falls before the report date.
            ' Otherwise it stays with paid and discount cleared, so it lists as open at that date;
            ' for example, report date 31 March and payment on 5 April give PAGO 0, while SIT
            ' still reads "Pago".
            If sPago.Checked = True And mStatus = "Pago" Then
                If mDat3 < sDate.Value Then
                    mSiAtraso = False
                Else
                    mPaid = 0
                    mDiscount = 0
                End If
            End If

            ' Open items count days from the due date to today, not to the report date. Paid items
            ' count days from the due date to the payment date, and zero if paid on time; for
            ' example, due 1 March and paid 11 March gives 10.
            If mStatus = "N/Pago" Then
                If mDat2 > Today Then
                    mAtraso = 0
                Else
                    mAtraso = DateDiff(DateInterval.Day, mDat2, Today)
                End If
            End If

            If mStatus = "Pago" Then
                If mDat3 <= mDat2 Then
                    mAtraso = 0
                Else
                    mAtraso = DateDiff(DateInterval.Day, mDat2, mDat3)
                End If
            End If

            ' Small open balances are dropped; for example, 0.40 left after a payment is not
            ' listed.
            If mVlr > 0 And mVlr < 1 Then
                mSiAtraso = False
            End If

            If mSiAtraso = True Then
                sx_Select(iFor)
                ' The supplier is looked up by account in PCFFOR1 order; an unmatched account
                ' gives a blank name, but the row is still written.
                sx_Seek(mCli)
                If sx_Eof() = 0 Then
                    mForName = sx_GetString("F_NAME")
                Else
                    mForName = ""
                End If

                sx_Select(J)
                sx_AppendBlank()
                sx_PutString("GRUPO", mType)
                sx_PutString("TIPO_DOC", mMethod)
                sx_PutString("CONTA", mCli)
                sx_PutString("NOME", mForName)
                sx_PutDateString("DATA", mDat)
                ' Mid on a Date takes characters 4 to 10 of its string form, which with a
                ' dd/MM/yyyy rendering is "MM/yyyy" and fits the 7-character field.
                mMes = Mid(mDat, 4, 7)
                sx_PutString("MES", mMes)
                sx_PutDateString("VENC_DT", mDat2)
                mMes = Mid(mDat2, 4, 7)
                sx_PutString("VENC_MES", mMes)
                sx_PutDateString("PAG_DT", mDat3)
                mMes = Mid(mDat3, 4, 7)
                sx_PutString("PAG_MES", mMes)
                sx_PutString("SIT", mStatus)
                sx_PutDouble("PERIODO", mPer)
                sx_PutDouble("VALOR", mTotal)
                sx_PutDouble("DESCONTO", mDiscount)
                sx_PutDouble("PAGO", mPaid)
                sx_PutString("DOCUM", mDocum)
                sx_PutDouble("ATRAZO", mAtraso)
            End If

            sx_Select(i)

            sx_Skip(1)

        Loop

        ' Closes every area, including the temp table, before the report form is opened.
        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

    End Function

    Private Sub sDate_LostFocus(sender As Object, e As EventArgs) Handles sDate.LostFocus

        sMapName.Text = "Lista de Contas a Pagar em  " + sDate.Text

    End Sub

    Private Sub CliControl_Click(sender As Object, e As EventArgs) Handles CliControl.Click

        ' Narrow to wide moves the button right and blanks the value to 43 spaces (35 for the
        ' name, 8 for the code). Wide to narrow lets xPosForn turn the typed name into a code.
        If sFornCode.Width = mWid1 Then
            sFornCode.Width = mWid2
            CliControl.Location = New Point(mRig, mTop1)
            sFornCode.Value = Space(43)
        Else
            xPosForn()
            sDate.Focus()
        End If

        sFornCode.Items.Clear()

        XUSE(fPCFFOR, "SHARE")

        ' Width is read after the toggle above. Narrow lists code+name by PCFFOR1; wide lists
        ' name+code by PCFFOR2.
        If sFornCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFFOR1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sFornCode.Items.Add(sx_GetString("F_SUPPLIER") + sx_GetString("F_NAME"))
                sx_Skip(1)
            Loop
        Else
            sx_SetOrder(sx_TagArea("PCFFOR2"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sFornCode.Items.Add(sx_GetString("F_NAME") + sx_GetString("F_SUPPLIER"))
                sx_Skip(1)
            Loop
        End If


        sx_Close()

    End Sub
    Private Sub sDate_Enter(sender As Object, e As EventArgs) Handles sDate.Enter

        ' Leaving name mode also brings back the code-first list.
        If sFornCode.Width = mWid2 Then
            xPosForn()
            sFornCode.Items.Clear()
            XUSE(fPCFFOR, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFOR1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sFornCode.Items.Add(sx_GetString("F_SUPPLIER") + sx_GetString("F_NAME"))
                sx_Skip(1)
            Loop
            sx_Close()
        End If

    End Sub

    Function xPosForn()

        Dim x1, x2 As Object
        Dim s As Object

        CliControl.Location = New Point(mLef, mTop1)
        sFornCode.Width = mWid1

        ' Only the first 35 characters, the name part of a name-plus-code entry, are padded to 35
        ' and sought in PCFFOR2 name order. A blank or unmatched name leaves 8 spaces, which the
        ' print filter treats as no supplier because Trim of it is empty.
        x1 = Mid(sFornCode.Value, 1, 35)
        If Trim(x1) <> "" Then
            XUSE(Dranovik1.fPCFFOR, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFOR2"))
            sx_Seek(Mid(x1 + Space(35), 1, 35))
            If sx_Eof() = 0 Then
                s = sx_GetString("F_SUPPLIER")
                mForName = sx_GetString("F_NAME")
                sx_Close()
            Else
                sx_Close()
                s = Space(8)
                mForName = Space(40)

            End If
        Else
            s = Space(8)
            mForName = Space(40)
        End If

        sFornCode.Text = s
        sFornCode.Value = s
        sFornCode.Refresh()

    End Function

End Class
