' Builds a day-by-day sales summary for the chosen date range and shows it through a report file.
' Printing first recreates a temporary table with one record per calendar day. It then scans the
' transactions table from the start date and adds each qualifying document's net, VAT and total
' into that day's record. The checkboxes decide which document types count. lCancel is shared
' between the cancel button and the scan loop, and setting it stops the run.
Imports System.IO
Imports Apollo.ApolloAPI

Public Class PCFMAP_197_Vendas_Diarias
    Private w_file As String
    ''' <summary>
    ''' Set only by the cancel button. The extraction loop polls it on every record, and the print
    ''' routine checks it before opening the report.
    ''' </summary>
    Private lCancel As Boolean = False

    Private Sub PCFMAP_197_Vendas_Diarias_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Contributor 500000000 preselects only sGR. Any other value preselects sInv, sNC, sND,
        ' sVD and sNC_VD.
        If Trim(mContrib) = "500000000" Then
            sInv.Checked = False
            sGR.Checked = True
            sNC.Checked = False
            sND.Checked = False
            sVD.Checked = False
            sGT.Checked = False
        Else
            sInv.Checked = True
            sGR.Checked = False
            sNC.Checked = True
            sND.Checked = True
            sVD.Checked = True
            sGT.Checked = False
            sNC_VD.Checked = True
        End If
        ' The default range runs from day 1 of the current month through today.
        sDateFrom.Value = DateSerial(Year(Today), Month(Today), 1)
        sDateTo.Value = Today
        lExtract.Visible = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The flag is set before disposing so that a scan still running inside DoEvents sees it
        ' and stops.
        lCancel = True
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        btnPrint.Enabled = False

        mPrtFilter = ""
        mRepName = "Vendas Diárias entre " & sDateFrom.Text & " e " & sDateTo.Text

        ' The three steps must run in this order: create the empty table and index, add one record
        ' per day, then accumulate transactions into those days.
        w_file = mTempFolder & "T0000197"
        Call xCriaTempFile(w_file)
        Call xCriaRegistos()
        Call xExtraiDados()

        ' If no transactions were found, lCancel stays False, so the report still opens with every
        ' day at zero.
        If lCancel = False Then
            mReport = mPath8 & "CR_PCF197.rpt"
            mSubRep = ""
            mPrtFilter = ""
            mChangeSeq = True
            mSelectedSort = ""

            Cursor = Cursors.Default
            If File.Exists(mReport) = False Then
                MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
                Exit Sub
            End If

            Me.Hide()
            Dim CRPrint1 As New CRPrint
            Dim CRPrint As New CRPrint
            CRPrint.ShowDialog()
            CRPrint.Dispose()
            CRPrint1.Dispose()
        End If
    End Sub
    Function xCriaTempFile(ByRef w_file As String)
        Dim x_cdx As String

        ' File.Delete does nothing when the file is missing. Both the table and its index are
        ' removed so no stale tag survives into the new table.
        File.Delete(w_file & ".DBF")
        x_cdx = w_file & ".CDX"
        File.Delete(x_cdx)
        xCriaTempFile = Nothing

        Dim x_filestruct As Integer = 7
        Dim dret As Object
        dret = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, x_filestruct)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("XDATA", "C", 8, 0)
        sx_CreateField("DIA", "C", 16, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("VALOR1", "N", 12, 2)
        sx_CreateField("VALOR2", "N", 12, 2)
        sx_CreateField("VALOR3", "N", 12, 2)
        sx_CreateExec()
        sx_Close()

        dret = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' The tag keys on DTOS(DATA), an eight-character yyyymmdd string. This is the key that
        ' xExtraiDados seeks with for each transaction date.
        dret = sx_IndexTag(x_cdx, "TmpCdx1", "DTOS(DATA)", 0, 0, "")
        sx_Close()
    End Function
    Function xCriaRegistos()
        Dim dRet As Object
        dRet = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        Dim xD, xMes As Object

        Dim xData As Date = sDateFrom.Value
        ' Both ends are inclusive, so the 1st through the 3rd gives three records.
        While xData <= sDateTo.Value
            xD = WeekdayName(Weekday(xData, FirstDayOfWeek.Sunday), False, FirstDayOfWeek.Sunday)
            xMes = DTOS(xData)
            sx_AppendBlank()
            sx_PutDateString("DATA", xData)
            sx_PutString("XDATA", xMes)
            sx_PutString("DIA", xD)
            xData = DateAdd(DateInterval.Day, 1, xData)
        End While
        sx_Close()
    End Function
    Function xExtraiDados()
        Dim xD As Object
        Dim mDeData, mAteData As Object

        mDeData = Format(sDateFrom.Value, "yyyyMMdd")
        mAteData = Format(sDateTo.Value, "yyyyMMdd")

        xD = ""
        ' Builds a string of accepted type letters. For example, sInv, sNC and sVD checked give
        ' "FC$", and InStr below tests each document type against it.
        If sInv.Checked = True Then
            xD = "F"
        End If
        If sGR.Checked = True Then
            xD = xD & "G"
        End If
        If sNC.Checked = True Then
            xD = xD & "C"
        End If
        ' Both credit-note boxes add "C", so credit notes pass InStr if either box is checked. The
        ' split by client is made further down.
        If sNC_VD.Checked = True Then
            xD = xD & "C"
        End If
        If sND.Checked = True Then
            xD = xD & "D"
        End If
        If sVD.Checked = True Then
            xD = xD & "$"
        End If
        If sGT.Checked = True Then
            xD = xD & "T"
        End If

        Dim xAreaFct As Object = xUse(fPCFFCT, "SHARE")

        sx_SetOrder(sx_TagArea("PCFFCT3"))
        Dim mDeData2 As String
        mDeData2 = Format(sDateFrom.Value, "yyyyMMdd")

        Dim mFileDim As Object
        mFileDim = sx_RecCount()
        ' With soft seek on, a start date that has no exact match positions on the next later key.
        ' Only a start date past every key reaches end of file.
        sx_SetSoftSeek(-1)

        sx_Seek(mDeData2)
        sx_SetSoftSeek(0)
        If sx_Eof() = True Then
            MsgBox("Não existem transacções para essa data")
            sx_Close()
            Exit Function
        End If

        lExtract.Visible = True
        lExtract.Refresh()
        Dim xLast As Object = 0

        Dim xAreaTmp As Object = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        sx_Select(xAreaFct)
        Dim xxx As Object = 0
        UltraProgressBar1.Visible = True
        Me.UltraProgressBar1.Maximum = 0
        ' There is one bar step per 50 records. For 10,000 records, Maximum is 200, and the bar
        ' reads 10 after record 500.
        Me.UltraProgressBar1.Maximum = CInt(mFileDim / 50)

        While sx_Eof() = False
            ' Lets the cancel click be processed while the loop runs.
            Application.DoEvents()
            If lCancel = True Then
                sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            xxx = xxx + 1
            If xxx Mod 50 = 0 Then
                UltraProgressBar1.Value = CInt(xxx / 50)
                UltraProgressBar1.Refresh()
            End If
            mDocTp = sx_GetString("F_TYPE")
            Dim mCliNr As Object = sx_GetString("F_CLIENT")
            mNumber = sx_GetString("F_NUMBER")
            mStatus = sx_GetString("F_STATUS")
            mTotLiq = sx_GetDouble("F_TOTLIQ")
            Dim mIVA As Object = sx_GetDouble("F_IVA")
            Dim mValor1, mValor2, mValor3 As Object
            Dim mData As Date
            ' A blank stored date becomes xNodate. Its key finds no day record, so the document
            ' adds nothing.
            If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                mData = xNodate
            Else
                mData = xx_GetDateString("F_INV_DT")
            End If

            ' Credit notes subtract from the day. For example, a total of 123 with VAT 23 adds
            ' -100 to VALOR1, -23 to VALOR2 and -123 to VALOR3.
            If mDocTp = "C" Then
                mTotLiq = mTotLiq * -1
                mIVA = mIVA * -1
            End If

            Dim lContinue As Object = True

            If InStr(xD, mDocTp) <= 0 Then
                lContinue = False
            End If

            ' When exactly one credit-note box is checked, client 99999999 decides the case. sNC
            ' alone excludes that client, and sNC_VD alone keeps only that client.
            If mDocTp = "C" Then
                If sNC.Checked = True And sNC_VD.Checked = True Then
                Else
                    If sNC.Checked = True And sNC_VD.Checked = False Then
                        If mCliNr = "99999999" Then
                            lContinue = False
                        End If
                    ElseIf sNC.Checked = False And sNC_VD.Checked = True Then
                        If mCliNr = "99999999" Then
                            'nada
                        Else
                            lContinue = False
                        End If
                    ElseIf sNC.Checked = False And sNC_VD.Checked = False Then
                        lContinue = False
                    End If
                End If
            End If

            ' Documents with status "D" are never counted.
            If mStatus = "D" Then
                lContinue = False
            End If

            If lContinue = True Then
                sx_Select(xAreaTmp)
                ' Transactions dated outside the range find no day record and are skipped. They
                ' are still counted in xLast.
                sx_Seek(DTOS(mData))
                If sx_Eof() = False Then
                    mValor1 = sx_GetDouble("VALOR1") + mTotLiq - mIVA
                    mValor2 = sx_GetDouble("VALOR2") + mIVA
                    mValor3 = sx_GetDouble("VALOR3") + mTotLiq

                    sx_PutDouble("VALOR1", mValor1)
                    sx_PutDouble("VALOR2", mValor2)
                    sx_PutDouble("VALOR3", mValor3)
                End If
                xLast = xLast + 1
            End If

            ' The loop relies on the index order being by date. Once the next record is dated
            ' after the end date, going to the last record and skipping past it forces end of
            ' file, which ends the loop.
            sx_Select(xAreaFct)
            sx_Skip(1)
            If sx_Eof() = False Then
                If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                    ' This placeholder date is never after the end date, so a blank date does not
                    ' stop the scan.
                    mData = "1/1/1900"
                Else
                    mData = xx_GetDateString("F_INV_DT")
                End If
                If mData > CDate(sDateTo.Value) Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        End While
        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
    End Function
End Class
