' Lists campaign records in a grid and runs a chosen action on one of them. Show_Campanhas reads
' the campaign table in PCFCAM2 index order into Grid1, one row per record, and stores each record
' number in the last column. Menu items and buttons only arm an action by setting mFunction and
' mGridActive and highlighting the grid. A double-click on a data row then runs that action
' through xDecideWhatToDo. Deleting removes the campaign and its matching detail records, then
' reloads the list, which also disarms the action.
Imports Apollo.ApolloAPI
Public Class NORVALIA_CRM_Lista_Campanhas

    ''' <summary>
    ''' Set at the end of Load; until then SizeChanged, which can fire while the form is being
    ''' built, does not try to fill the grid.
    ''' </summary>
    Private mLoaded As Boolean = False
    Private mOperation As String
    Private Sub NORVALIA_CRM_Lista_Campanhas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.ExtendLastCol = True
        Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.SingleColumn
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Both
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False
        Grid1.ContextMenuStrip = ContextMenuStrip1
        Grid1.ExtendLastCol = True
        mLoaded = True
        Show_Campanhas()
    End Sub

    Private Sub grid1_SizeChanged(sender As Object, e As EventArgs) Handles Grid1.SizeChanged
        If mLoaded Then
            If Grid1.Rows.Count > 1 Then
                ' Works out how many data rows fit and gives the header row the leftover height.
                ' E.g. height 500 and row height 20: CInt(500 / 20.2) - 1 = 24 rows, header 500 -
                ' 24 * 20.2 = 15.2.
                xNumRows = CInt(Grid1.Height / (Grid1.Rows(1).HeightDisplay + 0.2)) - 1
                Grid1.Rows(0).HeightDisplay = Grid1.Height - xNumRows * (Grid1.Rows(1).HeightDisplay + 0.2)
            Else
                ' With no data row to measure, a row height of 20 is assumed.
                xNumRows = CInt(Grid1.Height / (20.2)) - 1
            End If
            Show_Campanhas()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch: Rows.Count = 1 keeps only the header, then each record
    ''' becomes one tab-separated row whose leading tab leaves the first column empty. Always
    ''' returns True.
    ''' </summary>
    Function Show_Campanhas() As Object
        Dim tData As String = ""

        Grid1.Rows.Count = 1
        ' Opened in shared mode for reading; the PCFCAM2 tag sets the order of the rows.
        XUSE(fPCFCAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCAM2"))
        Do While sx_Eof() = 0
            tData = vbTab

            tData = tData & sx_GetString("C_CAMPANHA") & vbTab

            tData = tData & xx_GetDateString("C_DATE") & vbTab

            tData = tData & xx_GetDateString("C_LIMIT") & vbTab

            tData = tData & sx_GetString("C_CAMP_NM") & vbTab

            tData = tData & sx_GetString("C_STATUS") & vbTab

            tData = tData & sx_GetString("C_TIPO_ACT") & vbTab

            tData = tData & sx_GetString("C_REGIAO") & vbTab

            tData = tData & sx_GetString("C_VEND") & vbTab

            tData = tData & sx_GetDouble("C_ITEMS") & vbTab

            ' The record number goes last, because xDecideWhatToDo reads the last column to return
            ' to this record.
            tData = tData & sx_RecNo()

            Grid1.AddItem(tData)
            sx_Skip(1)
        Loop
        sx_CloseAll()
        ' A reload disarms any pending action, so a new menu or button choice is needed before the
        ' next double-click acts.
        mGridActive = False
        Return True
    End Function

    Private Sub miPrintDetails_Click(sender As Object, e As EventArgs) Handles miPrintDetails.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        ' Arming only: this string must match the one tested in xDecideWhatToDo, and the row is
        ' picked later by double-click.
        mFunction = "Print Det"
        mGridActive = True
    End Sub

    Private Sub miPrintList_Click(sender As Object, e As EventArgs) Handles miPrintList.Click
        Dim Form4 As New NORVALIA_CRM_Imprime_Campanhas
        Form4.ShowDialog()
    End Sub

    Private Function xDecideWhatToDo()
        ' Does nothing unless an action is armed and the current row is a data row, not the fixed
        ' header. mGridActive is not cleared here, so the same action runs again on a later
        ' double-click until a reload.
        If mGridActive AndAlso Grid1.Row >= Grid1.Rows.Fixed Then
            ' Takes the record number that Show_Campanhas stored in the last column.
            mPointerP2 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False
            Dim ReGrid = False
            If mFunction = "Delete" Then
                If MsgBox("Tem a certeza que quer eliminar esta Campanha?", vbYesNo) = vbYes Then
                    XUSE(fPCFCAM, "EXCLUSIVE")
                    sx_Go(mPointerP2)
                    ' The campaign code is read before deleting, as it is the key used to find the
                    ' detail records.
                    Dim ICam = sx_GetString("C_CAMPANHA")
                    sx_Delete()
                    sx_Close()

                    XUSE(fPCFCAI, "EXCLUSIVE")
                    sx_SetOrder(sx_TagArea("PCFCAI1"))
                    ' Re-seeks after each delete rather than skipping, and stops when the seek
                    ' leaves the table at end of file.
                    sx_Seek(ICam)
                    Do While sx_Eof() = 0
                        sx_Delete()
                        sx_Seek(ICam)
                    Loop
                    sx_Close()

                    ' Only a confirmed delete reloads the grid.
                    ReGrid = True

                End If

            ElseIf mFunction = "View" Then

                Dim Form4 As New NORVALIA_CRM_View_Campanha
                Form4.ShowDialog()

            ElseIf mFunction = "Print Det" Then

                XUSE(fPCFCAM, "EXCLUSIVE")
                sx_Go(mPointerP2)
                ' The campaign code is read only to name the campaign in the message.
                Dim ICam = sx_GetString("C_CAMPANHA")
                sx_Close()

                MsgBox("Imprime Detalhe da Campanha " & ICam & " ainda não está implementado", vbCritical)

            Else

                ' Any other mFunction value is reported by name.
                MsgBox(mFunction & " não definida", vbCritical)

            End If

            If ReGrid Then
                Show_Campanhas()
            End If

        End If
        Return True
    End Function

    Private Sub Grid1_DoubleClick(sender As Object, e As EventArgs) Handles Grid1.DoubleClick
        xDecideWhatToDo()
    End Sub

    Private Sub miView_Click(sender As Object, e As EventArgs) Handles miView.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View"
        mGridActive = True
    End Sub

    Private Sub miDeleteOne_Click(sender As Object, e As EventArgs) Handles miDeleteOne.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Delete"
        mGridActive = True
    End Sub

    Private Sub miNova_Click(sender As Object, e As EventArgs) Handles miNova.Click
        Dim Form3 As New NORVALIA_CRM_Add_Campanha
        Form3.ShowDialog()
        ' Reloads after the dialog closes so a campaign added there appears in the list.
        Show_Campanhas()
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Dim Form3 As New NORVALIA_CRM_Add_Campanha
        Form3.ShowDialog()
        Show_Campanhas()
    End Sub

    Private Sub btnPrintOne_Click(sender As Object, e As EventArgs) Handles btnPrintOne.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print Det"
        mGridActive = True
    End Sub

    Private Sub btnPrintLista_Click(sender As Object, e As EventArgs) Handles btnPrintLista.Click
        Dim Form4 As New NORVALIA_CRM_Imprime_Campanhas
        Form4.ShowDialog()
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Delete"
        mGridActive = True
    End Sub

    Private Sub btnView_Click(sender As Object, e As EventArgs) Handles btnView.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View"
        mGridActive = True
    End Sub

    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
