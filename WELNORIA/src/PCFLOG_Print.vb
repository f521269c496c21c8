' Builds a filtered copy of the activity log in a temporary table and then opens a report over it.
' The print button first recreates the temporary DBF through xCriaTempFile, then fills it through
' xExtraiDados, which opens w_file, so the two must run in that order. The filter comes from the
' operator and document text boxes and the two check boxes. Report settings are passed through
' shared m-prefixed values before the CRPrint dialog is shown.
Imports System.IO
Imports Apollo.ApolloAPI

Public Class PCFLOG_Print
    Dim w_file As String
    Private Sub PCFLOG_Print_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        UltraProgressBar1.Visible = False
        CheckBox1.Checked = True
        CheckBox2.Checked = True
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' w_file holds the path without an extension; xCriaTempFile adds the extensions itself,
        ' while xExtraiDados opens the path as given.
        w_file = mTempFolder + "T0000LOG"
        xCriaTempFile(w_file)
        xExtraiDados()

        mReport = mPath8 + "CR_PCFLOG.rpt"

        ' When the report file is missing, the temporary table is still built but nothing is
        ' shown.
        If File.Exists(mReport) Then
            mPrtFilter = ""
            mSubRep = ""
            mChangeSeq = True
            mRepName = "Lista de Actividades"
            Dim crpt As New CRPrint
            crpt.ShowDialog()
        Else
            MsgBox("Mapa não definido", vbInformation)
        End If
    End Sub
    Function xCriaTempFile(ByRef w_file As String)

        ' Any earlier table and its index are removed first, so each print starts from an empty
        ' table.
        File.Delete(w_file + ".DBF")
        File.Delete(w_file + ".CDX")

        Dim vFNr As Object

        Dim vFName As String

        vFName = w_file + ".DBF"
        ' The field definitions below apply to this new table and take effect when sx_CreateExec
        ' runs; sx_Close then releases the file so it can be reopened exclusively.
        vFNr = sx_CreateNew(vFName, "Tmp", SDEFOX, 11)

        sx_CreateField("DATA", "D", 10, 0)
        sx_CreateField("HORA", "C", 8, 0)
        sx_CreateField("OPER", "C", 4, 0)
        sx_CreateField("SYST", "C", 3, 0)
        sx_CreateField("ACCAO", "C", 10, 0)
        sx_CreateField("OBJECTO", "C", 25, 0)
        sx_CreateField("DOCUM", "C", 8, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("PRODUTO", "C", 16, 0)
        sx_CreateField("OBS", "C", 20, 0)
        sx_CreateField("ACTIV", "C", 50, 0)

        sx_CreateExec()
        sx_Close()

    End Function
    Function xExtraiDados()

        Dim w_fpcflog, w_ftempLog As Object

        Dim w_reccount As Object
        Dim w_perstot As Object
        Dim w_continua As Object
        Dim mSyst, mDocum As Object
        Dim mDate, mTime, mAccao, mObject, mClifor, mObserv, mActiv As Object

        ' The log is opened shared and the temporary table exclusively; each read, write and skip
        ' acts on whichever work area sx_Select last chose.
        w_fpcflog = XUSE(fPCFLOG, "SHARE")
        w_ftempLog = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)

        sx_Select(w_fpcflog)

        w_reccount = 0

        UltraProgressBar1.Visible = True

        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = 250


        sx_GoTop()

        Do While sx_Eof = 0


            w_reccount += 1

            ' The bar advances one step per 50 records. At record 12500 the step reaches the
            ' maximum of 250, so the count is reset to 50 and the bar restarts at 0, making it
            ' cycle on large logs.
            If w_reccount Mod 50 = 0 Then

                w_perstot = CInt(w_reccount / 50)

                If w_perstot >= UltraProgressBar1.Maximum Then
                    w_reccount = 50
                    w_perstot = 0
                End If

                UltraProgressBar1.Value = w_perstot

                UltraProgressBar1.Refresh()

            End If

            w_continua = "s"

            mOper = sx_GetString("H_OPER")
            mSyst = sx_GetString("H_SYST")
            mDocum = sx_GetString("H_DOCUM")

            ' A blank operator box means no filter; otherwise the text is padded or cut to the
            ' 4-character field width, so "AB" is compared as "AB" followed by two spaces.
            If Trim(sOper.Text) <> "" Then
                If Mid(sOper.Text & Space(4), 1, 4) <> mOper Then w_continua = "n"
            End If

            If Trim(sDocum.Text) <> "" Then
                If Mid(sDocum.Text & Space(8), 1, 8) <> mDocum Then w_continua = "n"
            End If

            ' Unchecking CheckBox1 drops rows whose system is not WIN, and unchecking CheckBox2
            ' drops WIN rows, so clearing both keeps no rows.
            If CheckBox1.Checked = False And mSyst <> "WIN" Then
                w_continua = "n"
            End If

            If CheckBox2.Checked = False And mSyst = "WIN" Then
                w_continua = "n"
            End If


            If w_continua = "s" Then

                ' All source fields are read here, while the log is still the selected area.
                mDate = xx_GetDateString("H_DATE")
                mTime = sx_GetString("H_TIME")
                mAccao = sx_GetString("H_ACTION")
                mObject = sx_GetString("H_OBJECT")
                mClifor = sx_GetString("H_CLIFOR")
                mProduct = sx_GetString("H_PRODUCT")
                mObserv = sx_GetString("H_MISC")
                mActiv = sx_GetString("H_ACTV")

                sx_Select(w_ftempLog)

                sx_AppendBlank()

                sx_PutDateString("DATA", mDate)
                sx_PutString("HORA", mTime)
                sx_PutString("OPER", mOper)
                sx_PutString("SYST", mSyst)
                sx_PutString("ACCAO", mAccao)
                sx_PutString("OBJECTO", mObject)
                sx_PutString("DOCUM", mDocum)
                sx_PutString("CLIENTE", mClifor)
                sx_PutString("PRODUTO", mProduct)
                sx_PutString("OBS", mObserv)
                sx_PutString("ACTIV", mActiv)

            End If

            ' The log must be reselected before skipping, or sx_Skip would move within the
            ' temporary table instead.
            sx_Select(w_fpcflog)
            sx_Skip(1)

        Loop

        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        UltraProgressBar1.Visible = False

    End Function
End Class
