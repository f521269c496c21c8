' Lists the follow-up records of one quote in a grid and lets the user add, view, modify or delete
' them. The quote is the record of the fPCFORC table at mPointer1, and the follow-ups come from
' the PCFFLU table with its CDX index. On load the table is created, indexed or rebuilt to the
' 12-field layout as needed, and then xShowData fills the header and the grid. The menu items only
' arm a mode in mFunction and mGridActive. The action itself runs when a row is double-clicked,
' using the record number kept in that row's last column.
Imports System.IO
Imports Apollo.ApolloAPI

Public Class PCFK40_Lista_FollowUps

    Private Sub PCFK40_Lista_FollowUps_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A missing DBF is created empty and then indexed. A missing CDX alone is only re-indexed.
        If File.Exists(fPCFFLU & ".DBF") = False Then
            MsgBox("PCFFLU não existe. Vai criar esse ficheiro com localizações standard", MsgBoxStyle.Information)
            xCreateFlu()
            xIndexFlu()
        Else
            If File.Exists(fPCFFLU & ".CDX") = False Then
                xIndexFlu()
            End If

            xUse(fPCFFLU, "SHARE")

            Dim mADDS
            ' Twelve is the field count that xCreateFlu builds. Any other count means an older
            ' layout, which sets mADDS and triggers the migration below.
            If sx_FieldCount() = 12 Then
                mADDS = False
            Else
                mADDS = True
            End If
            sx_Close()

            If mADDS = True Then

                ' Migration order matters. The old DBF is copied to the temp folder before the DBF
                ' and CDX are deleted. The table is then recreated with the current fields, the
                ' saved rows are appended back, and fresh index tags are built on the new table.
                If File.Exists(mTempFolder & "TMPFLU.DBF") Then
                    Kill(mTempFolder & "TMPFLU.DBF")
                End If
                File.Copy(fPCFFLU & ".DBF", mTempFolder & "TMPFLU.DBF")
                File.Delete(fPCFFLU & ".DBF")
                File.Delete(fPCFFLU & ".CDX")

                xCreateFlu()

                xUse(fPCFFLU, "SHARE")
                sx_AppendFrom(mTempFolder & "TMPFLU.DBF", SDEFOX, 0)
                sx_Close()
                xIndexFlu()
            End If
            sx_Close()
        End If
        xShowData()
    End Sub

    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        mFunction = "Adiciona"
        Dim xForm1 As New PCFK41_Add_FollowUp
        xForm1.ShowDialog()
        xShowData()
    End Sub

    Private Sub btnDetails_Click(sender As Object, e As EventArgs) Handles btnDetails.Click
        Dim xForm1 As New PCFK23_ListItems
        xForm1.ShowDialog()
    End Sub

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        xUse(fPCFORC, "SHARE")
        ' Each move reopens the quote table and starts from the stored pointer. At end of file the
        ' message is shown and mPointer1 stays unchanged, so the display keeps the last quote.
        sx_Go(mPointer1)
        sx_Skip(1)
        If sx_Eof() Then
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            sx_Close()
            Exit Sub
        End If
        mPointer1 = sx_RecNo()
        sx_Close()
        xShowData()
    End Sub

    Private Sub btnPrev_Click(sender As Object, e As EventArgs) Handles btnPrev.Click
        xUse(fPCFORC, "SHARE")
        sx_Go(mPointer1)
        sx_Skip(-1)
        ' Same as the next button, but stepping back one record and stopping at beginning of file.
        If sx_Bof() Then
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
            sx_Close()
            Exit Sub
        End If
        mPointer1 = sx_RecNo()
        sx_Close()
        xShowData()
    End Sub

    Function xShowData()
        ' Reads the quote's number, client and status from the fPCFORC record at mPointer1 into
        ' the shared variables, then lists that quote's follow-ups.
        xUse(fPCFORC, "SHARE")
        sx_Go(mPointer1)
        mNumber = sx_GetString("K_ORCAM")
        mCliCode = sx_GetString("K_CLIENT")
        mCliName = sx_GetString("K_NAME")
        mStatus = sx_GetString("K_STATUS")
        xx_GetDateString("K_ORC_DT")
        mOrcRec = sx_RecNo()
        sx_Close()
        NicePanel2.HeaderText = "Follow Ups p/Orçamento " & mNumber & " (" & Trim(mCliCode) & "-" & Trim(mCliName) & ")"

        'Update GRID
        Grid1.Rows.Count = 1
        ' With the row count set to 1 only the header row is left, so each redraw starts from an
        ' empty list. The grid stays read-only and unhighlighted until a menu mode is armed.
        Grid1.AllowEditing = False
        Grid1.SelectionMode = 3
        Grid1.FocusRect = 0
        Grid1.HighLight = 0
        Grid1.FocusRect = 0
        Grid1.ShowCursor = False

        Grid1.ContextMenu = K23Context

        xUse(fPCFFLU, "SHARE")
        ' Records marked deleted are hidden, so a row deleted in xDecideWhatToDo vanishes on the
        ' next redraw.
        sx_SetDeleted(True)
        ' PCFFLU2 is keyed on F_ORCAM+DTOS(F_DATE)+F_HOUR. Seeking the quote number therefore
        ' lands on its earliest follow-up, and the loop yields them in date and hour order.
        sx_SetOrder(sx_TagArea("PCFFLU2"))

        sx_Seek(mNumber)
        Dim xLine As String
        Dim xCount As Integer
        ' Stops at the first record for another quote or at end of file.
        While sx_GetString("F_ORCAM") = mNumber And sx_Eof() = 0
            ' The leading tab leaves the first grid column empty. The record number is appended
            ' last, and xDecideWhatToDo reads it back from the final column.
            xLine = vbTab
            xLine = xLine & xx_GetDateString("F_DATE") & vbTab
            xLine = xLine & sx_GetString("F_HOUR") & vbTab
            xLine = xLine & sx_GetString("F_OPER") & vbTab
            xLine = xLine & sx_GetString("F_MEIO") & vbTab
            xLine = xLine & sx_GetString("F_CONTACT") & vbTab
            xLine = xLine & sx_GetString("F_RESULT") & vbTab
            xLine = xLine & sx_GetString("F_SEGUE") & vbTab
            xLine = xLine & xx_GetDateString("F_SDATE") & vbTab
            xLine = xLine & sx_RecNo()
            Grid1.AddItem(xLine)
            sx_Skip(1)
            xCount = xCount + 1
        End While
        sx_Close()
        xLine = ""
        Grid1.Refresh()
    End Function

    Private Sub m1Add_Click(sender As Object, e As EventArgs) Handles m1Add.Click
        mFunction = "Adiciona"
        Dim xForm1 As New PCFK41_Add_FollowUp
        xForm1.ShowDialog()
        xShowData()
    End Sub

    Private Sub m1Del_Click(sender As Object, e As EventArgs) Handles m1Del.Click
        ' Arms delete mode and shows a highlighted focus cell. Nothing is deleted until a row is
        ' double-clicked.
        Grid1.HighLight = 2
        Grid1.FocusRect = 3
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Delete"
    End Sub

    Private Sub m1Print_Click(sender As Object, e As EventArgs) Handles m1Print.Click
        Dim xForm1 As New PCFK42_Print_FollowUps
        xForm1.ShowDialog()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Dim xForm1 As New PCFK42_Print_FollowUps
        xForm1.ShowDialog()
    End Sub

    Private Sub m1Mod_Click(sender As Object, e As EventArgs) Handles m1Mod.Click
        Grid1.HighLight = 2
        Grid1.FocusRect = 3
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Modify"
    End Sub

    Private Sub miReindex_Click(sender As Object, e As EventArgs) Handles miReindex.Click
        xIndexFlu()
        MsgBox("Reindexação do PCFFLU completa", MsgBoxStyle.Information)
    End Sub

    Private Sub Grid1_DoubleClick(sender As Object, e As EventArgs) Handles Grid1.DoubleClick
        xDecideWhatToDo()
    End Sub

    Function xDecideWhatToDo()
        ' Does nothing unless a mode was armed. Clicks on header rows (below Rows.Fixed) are also
        ' ignored.
        If mGridActive = True Then
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            ' The stored record number identifies the follow-up. The mode is disarmed and the grid
            ' styling reset before the chosen action runs.
            mFlupRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            mGridActive = False

            Grid1.FocusRect = 0
            Grid1.HighLight = 0
            Grid1.FocusRect = 0
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            If mFunction = "Modify" Then
                Dim xForm1 As New PCFK41_Add_FollowUp
                xForm1.ShowDialog()
                xShowData()
            End If
            If mFunction = "View" Then
                Dim xForm1x As New PCFK41_Add_FollowUp
                xForm1x.ShowDialog()
            End If
            If mFunction = "Delete" Then
                Dim xAns = MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Elimina")
                If xAns = MsgBoxResult.Yes Then
                    ' Opened read-write to mark the record deleted. The redraw then hides it
                    ' because of sx_SetDeleted.
                    xUse(fPCFFLU, "RW")
                    sx_Go(mFlupRec)
                    sx_Delete()
                    sx_Close()
                    xShowData()
                Else
                    'do Nothing
                End If
            End If
        End If
    End Function

    Private Sub m1View_Click(sender As Object, e As EventArgs) Handles m1View.Click
        Grid1.HighLight = 2
        Grid1.FocusRect = 3
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "View"
    End Sub

    Function xCreateFlu()
        Dim mDbfName As String
        Dim mFields As Integer
        Dim myError
        ' Builds the 12-field follow-up table, matching the count tested on load. Two date fields,
        ' F_DATE and F_SDATE, carry the follow-up date and F_SEGUE's date.
        mDbfName = mPath1 & "PCFFLU.DBF"
        mFields = 12

        myError = sx_CreateNew(mDbfName, "PCFFLU", SDEFOX, mFields)
        sx_CreateField("F_CLIENT", "C", 8, 0)
        sx_CreateField("F_ORCAM", "C", 8, 0)
        sx_CreateField("F_DATE", "D", 10, 0)
        sx_CreateField("F_HOUR", "C", 8, 0)
        sx_CreateField("F_OPER", "C", 4, 0)
        sx_CreateField("F_MEIO", "C", 20, 0)
        sx_CreateField("F_CONTACT", "C", 50, 0)
        sx_CreateField("F_TEL", "C", 20, 0)
        sx_CreateField("F_RESULT", "C", 30, 0)
        sx_CreateField("F_OBS", "C", 254, 0)
        sx_CreateField("F_SEGUE", "C", 1, 0)
        sx_CreateField("F_SDATE", "D", 10, 0)

        sx_CreateExec()
        sx_Close()
        Return True
    End Function

    Function xIndexFlu()
        Dim myERROR
        Dim mDbfName, mCdxName
        ' Builds four tags on the follow-up table, keyed by client, quote, nothing, and operator
        ' respectively. Each key ends with DTOS(F_DATE)+F_HOUR, so DTOS's YYYYMMDD text keeps
        ' entries within a key in chronological order.
        mDbfName = mPath1 & "PCFFLU.DBF"
        mCdxName = mPath1 & "PCFFLU.CDX"
        myERROR = sx_Use(mDbfName, "PCFFLU", OPEN_EXCLUSIVE, SDEFOX)
        myERROR = sx_IndexTag(mCdxName, "PCFFLU1", "F_CLIENT+DTOS(F_DATE)+F_HOUR", 0, 0, "")
        myERROR = sx_IndexTag(mCdxName, "PCFFLU2", "F_ORCAM+DTOS(F_DATE)+F_HOUR", 0, 0, "")
        myERROR = sx_IndexTag(mCdxName, "PCFFLU3", "DTOS(F_DATE)+F_HOUR", 0, 0, "")
        myERROR = sx_IndexTag(mCdxName, "PCFFLU4", "F_OPER+DTOS(F_DATE)+F_HOUR", 0, 0, "")
        sx_Close()
    End Function

End Class
