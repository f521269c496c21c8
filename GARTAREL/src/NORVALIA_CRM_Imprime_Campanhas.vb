' Builds a temporary table of campaigns and hands it to a report previewer. btnPrint_Click checks
' both dates, recreates the table with xCriaTempFile, fills it with xExtraiDados, then sets the
' shared report globals before showing CRPrint. w_file carries the table path from the print step
' into the extraction, so the table must be created before any rows are copied.
Imports System.IO
Imports Apollo.ApolloAPI

' Prints the list of marketing campaigns (PCFCAM) started between two dates and, if chosen, only
' the open ones ("A"): they are written to the temp table T0000CAM that report CR_PCFCAM reads.
Public Class NORVALIA_CRM_Imprime_Campanhas
    Dim w_file As String

    Private Sub NORVALIA_CRM_Imprime_Campanhas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The default range runs from 1 January of the current year to today.
        sFrom.Text = Format(DateSerial(Today.Year, 1, 1), "dd/MM/yyyy")
        sTo.Text = Format(Today, "dd/MM/yyyy")
        sMapName.Text = "Lista de Campanhas"
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub NORVALIA_CRM_Imprime_Campanhas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Because Or does not short-circuit, both dates are always tested, and if either is
        ' invalid the method stops before any file is touched.
        If Not IsDate(sFrom.Text) Or Not IsDate(sTo.Text) Then MsgBox("Data inválida", MsgBoxStyle.Exclamation) : Exit Sub
        w_file = mTempFolder & "T0000CAM"
        xCriaTempFile(w_file)
        xExtraiDados()
        mReport = mPath8 & "CR_PCFCAM.rpt"
        mSubRep = ""
        mSubRep2 = ""
        mPrtFilter = ""
        mSubFilter = ""
        mChangeSeq = False
        mSelectedSort = ""
        mFunction = ""
        mRepName = Trim(sMapName.Text) & " entre " & sFrom.Text & " e " & sTo.Text
        ' This check comes after the temp table has been rebuilt, so a missing report still leaves
        ' a freshly filled T0000CAM.
        If Not File.Exists(mReport) Then MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical) : Exit Sub
        Dim w_preview As New CRPrint
        w_preview.ShowDialog()
        w_preview.Dispose()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Removes any old table and index, then defines ten fields whose names must match the ones
    ''' xExtraiDados writes.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)
        File.Delete(w_file & ".DBF")
        File.Delete(w_file & ".CDX")
        sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, 10)
        sx_CreateField("CAMPANHA", "C", 8, 0)
        sx_CreateField("NOME", "C", 35, 0)
        sx_CreateField("DESCR", "C", 50, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("LIMITE", "D", 8, 0)
        sx_CreateField("STATUS", "C", 1, 0)
        sx_CreateField("TIPO_ACT", "C", 30, 0)
        sx_CreateField("REGIAO", "C", 3, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("ITEMS", "N", 5, 0)
        sx_CreateExec()
        sx_Close()
        Return True
    End Function

    Public Function xExtraiDados()
        Dim zFrom As Date = CDate(sFrom.Text)
        Dim zTo As Date = CDate(sTo.Text)
        ' The source is read in PCFCAM2 order and the temp table is opened exclusively. zArea is
        ' then reselected so that the scan reads PCFCAM.
        Dim zArea = XUSE(fPCFCAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCAM2"))
        Dim zTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_Select(zArea)
        sx_GoTop()
        Do While sx_Eof() = 0
            Dim zDate As Date = xx_GetDateString("C_DATE")
            ' Both ends are inclusive. For example, with a range of 01/01 to 15/03, a campaign
            ' dated 15/03 with status "B" is copied only when sAll is checked.
            If zDate >= zFrom And zDate <= zTo And (sAll.Checked Or sx_GetString("C_STATUS") = "A") Then
                ' The values are read while PCFCAM is current, because after the switch to zTmp
                ' any field read would come from the temp table.
                Dim zVals() As Object = {sx_GetString("C_CAMPANHA"), sx_GetString("C_CAMP_NM"), sx_GetString("C_DESCR"), zDate, xx_GetDateString("C_LIMIT"), sx_GetString("C_STATUS"), sx_GetString("C_TIPO_ACT"), sx_GetString("C_REGIAO"), sx_GetString("C_VEND"), sx_GetDouble("C_ITEMS")}
                sx_Select(zTmp)
                sx_AppendBlank()
                sx_PutString("CAMPANHA", zVals(0))
                sx_PutString("NOME", zVals(1))
                sx_PutString("DESCR", zVals(2))
                sx_PutDateString("DATA", zVals(3))
                ' A limit equal to mNodate is not copied, so LIMITE stays blank.
                If zVals(4) <> mNodate Then sx_PutDateString("LIMITE", zVals(4))
                sx_PutString("STATUS", zVals(5))
                sx_PutString("TIPO_ACT", zVals(6))
                sx_PutString("REGIAO", zVals(7))
                sx_PutString("VEND", zVals(8))
                sx_PutDouble("ITEMS", zVals(9))
                ' The source is reselected before sx_Skip so that the loop advances through PCFCAM
                ' and not through the temp table.
                sx_Select(zArea)
            End If
            sx_Skip(1)
        Loop
        sx_Select(zTmp)
        sx_Commit()
        sx_Close()
        sx_Select(zArea)
        sx_Close()
        Return True
    End Function
End Class
