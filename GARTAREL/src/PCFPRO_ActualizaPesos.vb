' Lets the user load a weights table (PESOS.DBF), show it in a grid, and copy its weights into the
' product table opened by XUSE. The Load button must run first: it sets the shared path w_file and
' rebuilds the CODE index that the other two routines open by tag. The Update button walks PESOS
' in CODE order and looks up each code in the product table through a freshly built index. It
' writes COBRE and PESO into that table, writes the found product code back into PESOS, and then
' refreshes the grid.
Imports System.IO
Imports VB = Microsoft.VisualBasic
Imports Apollo.ApolloAPI

Public Class PCFPRO_ActualizaPesos
    ''' <summary>
    ''' Path of PESOS.DBF, set only in btnLoad_Click; until then it is empty and btnActualiza_Click
    ''' refuses to run.
    ''' </summary>
    Dim w_file As String

    Private Sub PCFPRO_ActualizaPesos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load




    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnActualiza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActualiza.Click

        If String.IsNullOrEmpty(w_file) Then
            MsgBox("Não encontra o ficheiro de Pesos", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim w_file1, w_cdx As Object
        w_file1 = mPath1 & "PCFPROX.CDX"
        ' The old index file is removed so the PCFPROX tag is rebuilt from current data.
        File.Delete(w_file1)

        Dim w_tf As Object
        w_tf = sx_Use(w_file, "PESOS", OPEN_EXCLUSIVE, SDEFOX)

        Dim w_tf2 As Object
        sx_SetOrder(sx_TagArea("PESOS"))

        w_tf2 = XUSE(fPCFPRO, "EXCLUSIVE")
        ' The key is the first five characters of P_REF, so a trimmed CODE of "12345" finds a
        ' record whose P_REF is "12345-A".
        w_cdx = sx_IndexTag(w_file1, "PCFPROX", "SUBSTR(P_REF,1,5)", 0, 0, "")
        sx_SetOrder(sx_TagArea("PCFPROX"))


        sx_Select(w_tf)
        sx_GoTop()

        While Not sx_Eof()
            Dim w_key, w_pcode, w_product As Object
            Dim w_cobre, w_peso As Object

            w_key = Trim(sx_GetString("CODE"))
            w_cobre = sx_GetDouble("COBRE")
            w_peso = sx_GetDouble("PESO")

            sx_Select(w_tf2)
            sx_Seek(w_key)
            If Not sx_Eof() Then
                w_pcode = sx_GetString("P_PRODUCT")
                sx_PutDouble("P_WEIGHT", w_cobre)
                ' A zero PESO leaves P_WEIGHT2 unchanged, while COBRE overwrites P_WEIGHT even
                ' when it is zero.
                If w_peso <> 0 Then
                    sx_PutDouble("P_WEIGHT2", w_peso)
                End If

            Else
                ' With no match, P_CODE is cleared to 16 spaces instead of keeping a value from an
                ' earlier run.
                w_pcode = Space(16)
            End If

            ' PESOS must be current again before writing and skipping, because the loop's end test
            ' reads it.
            sx_Select(w_tf)
            sx_PutString("P_CODE", w_pcode)
            sx_Skip(1)
        End While
        sx_CloseAll()
        xLoadPesos()

    End Sub
    Function xLoadPesos()

        ' Keeps only the header row before refilling.
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ShowCursor = False
        Grid1.Visible = False


        Dim w_tf As Object
        w_tf = sx_Use(w_file, "PESOS", OPEN_READONLY, SDEFOX)
        sx_SetOrder(sx_TagArea("PESOS"))
        sx_GoTop()
        While sx_Eof() = 0
            Dim vcols As String
            ' The leading tab leaves the first column empty, and the last column holds the record
            ' number.
            vcols = vbTab
            vcols = vcols & sx_GetString("CODE") & vbTab
            vcols = vcols & sx_GetString("P_CODE") & vbTab
            vcols = vcols & sx_GetString("NOME") & vbTab
            vcols = vcols & sx_GetDouble("COBRE") & vbTab
            vcols = vcols & sx_GetDouble("PESO") & vbTab
            vcols = vcols & sx_RecNo() & vbTab
            Grid1.AddItem(vcols)
            sx_Skip(1)
        End While
        sx_Close()
        Grid1.Visible = True

    End Function

    Private Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click

        Dim w_file2 As Object
        w_file = mPath1 & "PESOS.DBF"
        w_file2 = mPath1 & "PESOS.CDX"
        ' Deleting the index file and re-indexing on CODE builds the PESOS tag the other routines
        ' select.
        File.Delete(w_file2)

        If Not File.Exists(w_file) Then
            MsgBox("Não encontra o ficheiro de Pesos", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim w_tf As Object
        w_tf = sx_Use(w_file, "PESOS", OPEN_EXCLUSIVE, SDEFOX)

        w_file2 = sx_IndexTag(w_file2, "PESOS", "CODE", 0, 0, "")
        sx_Close()
        Me.xLoadPesos()

    End Sub
End Class
