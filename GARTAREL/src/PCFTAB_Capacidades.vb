' Lists the records of the table named by Dranovik1.fPCFTCA in Grid1, one row per record with its
' T_DESCR and T_EMBALA fields and its record number, in T_DESCR order, and lets the user add,
' modify, delete and print them. The current mode lives in the shared fields Dranovik1.mFunction
' ("" for add, "Modify", "Delete") and Dranovik1.mGridActive. Menu items or letter keys set the
' mode, then a grid click or Enter runs xDecideWhatToDo on the selected row. Edits are typed into
' the GroupBox1 panel and saved by xEditUpdate, and every write or cancel ends by reloading the
' grid through Get_Table_Items.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports C1.Win.C1FlexGrid
Public Class PCFTAB_Capacidades

    ' Data Table
    Dim Tbl As New DataTable("Table")
    ''' <summary>
    ''' Record number of the row last picked in modify or delete mode. It is read from the grid's
    ''' last column and used again by xEditUpdate, so it must stay unchanged between the pick and
    ''' the save.
    ''' </summary>
    Dim mTblRec As Double

    Private Sub PCFTAB_Capacidades_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        xSetTooltips()
        Get_Table_Items()
        Me.ContextMenu = TabContext
        Grid1.Focus()
        GroupBox1.Visible = False
        ' The grid is 368 high while the edit panel is hidden and 268 while it is shown, so every
        ' path that hides the panel restores 368.
        Grid1.Height = 368

    End Sub

    Private Sub Get_Table_Items()

        ' Keeps only the header row, so each call rebuilds the list from the table instead of
        ' appending to the old rows.
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = SelectionModeEnum.Row

        ' Make sure the focus is not cutting off the contents of the cell.
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        ' No Highlight on active cell...
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ShowCursor = False

        ' Each table access in this form opens with XUSE and a mode string and ends with sx_Close
        ' before the method returns.
        DranovikX.XUSE(Dranovik1.fPCFTCA, "EXCLUSIVE")
        ' Builds tag PCFTCA1 on T_DESCR. xEditUpdate later selects this tag by name to seek
        ' duplicate descriptions.
        Apollo.ApolloAPI.sx_IndexTag(Dranovik1.fPCFTCA, "PCFTCA1", "T_DESCR", 0, 0, "")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFTCA1"))
        Apollo.ApolloAPI.sx_GoTop()


        ' sx_Eof returns 0 while records remain, and sx_Skip(1) moves to the next record in tag
        ' order.
        Do While Apollo.ApolloAPI.sx_Eof() = 0

            ' The leading tab leaves the first grid column empty, so the fields start in the
            ' second column.
            Dim mItem As String = vbTab
            mItem = mItem & Apollo.ApolloAPI.sx_GetString("T_DESCR") & vbTab
            mItem = mItem & Apollo.ApolloAPI.sx_GetString("T_EMBALA") & vbTab

            'Needed primary key
            mItem = mItem & Apollo.ApolloAPI.sx_RecNo() & vbTab

            Grid1.AddItem(mItem)

            Apollo.ApolloAPI.sx_Skip(1)

        Loop

        Apollo.ApolloAPI.sx_Close()

        Grid1.Refresh()
        ' Clearing the mode after a reload means a later save with no new mode chosen takes the
        ' add path in xEditUpdate.
        Dranovik1.mFunction = ""
        Me.Focus()
        Grid1.Focus()

    End Sub

    Function xSetTooltips()

        Dim sInfoCode As Object = "O código que identifica o Departamento"
        Dim sInfoName As Object = "O nome do Departamento"
        Dim sInfoExit As Object = "Sai deste ecrã"
        Dim sInfoGrid As Object = Nothing

        ToolTip1.SetToolTip(Grid1, sInfoGrid)
        ToolTip1.SetToolTip(sDescr, sInfoCode)
        ToolTip1.SetToolTip(sEmbala, sInfoName)
        ToolTip1.SetToolTip(btnReturn, sInfoExit)

    End Function

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        ' Disposing the form closes the screen without any confirmation.
        Me.Dispose()

    End Sub


    'MAIN MENU
    Private Sub miAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAdd.Click

        GroupBox1.Visible = True
        Grid1.Height = 268

        ' The fields start out as spaces rather than empty, and xEditUpdate trims them before its
        ' blank check.
        sDescr.Text = Space(12)
        sEmbala.Text = Space(12)
        ' An empty mode makes xEditUpdate append a new record.
        Dranovik1.mFunction = ""

        sDescr.Focus()

    End Sub

    Private Sub miMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMod.Click

        ' Make sure the focus is not cutting off the contents of the cell.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid

        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()

        ' Only arms the grid: nothing changes until the user clicks a row or presses Enter, which
        ' runs xDecideWhatToDo.
        Dranovik1.mGridActive = True
        Dranovik1.mFunction = "Modify"

    End Sub

    Private Sub miDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDel.Click

        ' Make sure the focus is not cutting off the contents of the cell.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid

        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()

        Dranovik1.mGridActive = True
        Dranovik1.mFunction = "Delete"

    End Sub

    Private Sub miPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrint.Click

        ' The report file is looked up in the folder held in Dranovik1.mPath8. The shared report
        ' fields are set before CRPrint is created and shown modally.
        Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFTCA.rpt"

        If IO.File.Exists(Dranovik1.mReport) Then

            Dranovik1.mFilter = ""
            Dranovik1.mSubRep = ""
            Dranovik1.mChangeSeq = True

            Dranovik1.mRepName = "Tabela de Capacidades"

            Dim vwr As New CRPrint
            vwr.ShowDialog()
            vwr.Dispose()

        Else
            MsgBox("Mapa não definido", MsgBoxStyle.Information)
        End If

    End Sub

    Private Sub Grid1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.Click

        xDecideWhatToDo()

    End Sub

    Function xDecideWhatToDo()

        If Dranovik1.mGridActive = True Then


            ' Ignores clicks on the header row or when no data row is selected.
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            ' The record number comes back as an object and is widened to Double. It is converted
            ' with CInt whenever the table is positioned on it.
            mTblRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)

            ' No Focus on active cell...
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow

            If Dranovik1.mFunction = "Modify" Then

                GroupBox1.Visible = True
                Grid1.Height = 268

                ' Get the Current Record Data
                DranovikX.XUSE(Dranovik1.fPCFTCA, "RW")
                ' Loads the chosen record into the edit fields and closes the table again. The
                ' write happens later in xEditUpdate, which reopens the table and goes back to
                ' mTblRec.
                Apollo.ApolloAPI.sx_Go(CInt(mTblRec))

                sDescr.Text = Apollo.ApolloAPI.sx_GetString("T_DESCR")
                sEmbala.Text = Apollo.ApolloAPI.sx_GetString("T_EMBALA")

                Apollo.ApolloAPI.sx_Close()

                sDescr.Focus()

            End If

            If Dranovik1.mFunction = "Delete" Then

                ' The record is deleted only on Yes. Either answer leaves the grid armed and the
                ' mode set to Delete, so a further click asks again.
                If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Elimina") = MsgBoxResult.Yes Then

                    DranovikX.XUSE(Dranovik1.fPCFTCA, "RW")
                    Apollo.ApolloAPI.sx_Go(CInt(mTblRec))
                    Apollo.ApolloAPI.sx_Delete()
                    Apollo.ApolloAPI.sx_Close()

                    ' Reloading drops the deleted record from the grid.
                    Get_Table_Items()

                End If

            End If

        End If

    End Function

    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress

        ' Asc gives the character code, which matches Keys.Escape (27) and Keys.Enter (13) for
        ' those keys.
        Dim sAsc As Short = Asc(e.KeyChar)

        If sAsc = Keys.Escape Then

            ' Escape disarms the grid but leaves Dranovik1.mFunction as it was.
            Dranovik1.mGridActive = False

            ' No Focus on active cell...
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub

        End If

        If e.KeyChar = "/" Then
            ' Opens the context menu at a fixed point relative to the form rather than at the
            ' cursor.
            TabContext.Show(Me, New Point(450, 200))
            Exit Sub
        End If


        'shortcuts
        If sAsc = Keys.Enter Then

            'VK_ENTER
            If Dranovik1.mGridActive = True Then
                ' Enter acts on the selected row only while the grid is armed. Otherwise it does
                ' nothing.
                xDecideWhatToDo()
            End If

        Else

            If e.KeyChar = "A" Or e.KeyChar = "a" Then

                Dranovik1.mFunction = ""
                GroupBox1.Visible = True
                Grid1.Height = 268

                sDescr.Text = Space(4)
                sEmbala.Text = Space(30)

                sDescr.Focus()
                Exit Sub

            End If

            If e.KeyChar = "M" Or e.KeyChar = "m" Then

                ' Make sure the focus is not cutting off the contents of the cell.
                Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
                Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

                Grid1.Refresh()
                Grid1.Focus()

                Dranovik1.mGridActive = True
                Dranovik1.mFunction = "Modify"
                Exit Sub

            End If


            If e.KeyChar = "E" Or e.KeyChar = "e" Then

                ' Make sure the focus is not cutting off the contents of the cell.
                Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
                Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

                Grid1.Refresh()
                Grid1.Focus()

                Dranovik1.mGridActive = True
                Dranovik1.mFunction = "Delete"
                Exit Sub

            End If


            If e.KeyChar = "I" Or e.KeyChar = "i" Then

                Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFTCA.rpt"

                If IO.File.Exists(Dranovik1.mReport) Then

                    Dranovik1.mFilter = ""
                    Dranovik1.mSubRep = ""
                    Dranovik1.mChangeSeq = True

                    Dranovik1.mRepName = "Tabela de Capacidades"

                    Dim vwr As New CRPrint
                    vwr.ShowDialog()
                    vwr.Dispose()

                Else
                    MsgBox("Mapa não definido", MsgBoxStyle.Information)
                End If

            End If

        End If

    End Sub

    Function xEditUpdate()

        ' If either field is blank after trimming, nothing is written, the mode is kept, and focus
        ' returns to the first field.
        If Trim(sDescr.Text) = "" Or Trim(sEmbala.Text) = "" Then
            MsgBox("Código e nome têm de ser entrados", MsgBoxStyle.Exclamation)
            sDescr.Focus()

        ElseIf Dranovik1.mFunction = "Modify" Then

            ' The record is reached by number, after the add path's duplicate check, which lets a
            ' match on this same record through.
            DranovikX.XUSE(Dranovik1.fPCFTCA, "EXCLUSIVE")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFTCA1"))
            Apollo.ApolloAPI.sx_Seek(sDescr.Text)
            If Not Apollo.ApolloAPI.sx_Eof() AndAlso Trim(Apollo.ApolloAPI.sx_GetString("T_DESCR")) = Trim(sDescr.Text) AndAlso Apollo.ApolloAPI.sx_RecNo() <> mTblRec Then
                Apollo.ApolloAPI.sx_Close()
                MsgBox("Essa entrada já existe", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            ' The typed text, spaces included, is written over the record chosen earlier. Commit
            ' runs before close so the change is saved.
            Apollo.ApolloAPI.sx_Go(CInt(mTblRec))
            Apollo.ApolloAPI.sx_PutString("T_DESCR", sDescr.Text)
            Apollo.ApolloAPI.sx_PutString("T_EMBALA", sEmbala.Text)
            Apollo.ApolloAPI.sx_Commit()

            Apollo.ApolloAPI.sx_Close()

            ' After a successful save the panel is hidden, the grid is reloaded, and the mode is
            ' cleared by Get_Table_Items.
            GroupBox1.Visible = False
            Grid1.Height = 368

            Get_Table_Items()
            Grid1.Focus()

        Else
            DranovikX.XUSE(Dranovik1.fPCFTCA, "EXCLUSIVE")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFTCA1"))

            ' The seek compares the description as typed, spaces included. A match on this same
            ' description, not on a longer one that only starts with it, means nothing is written.
            Apollo.ApolloAPI.sx_Seek(sDescr.Text)
            If Not Apollo.ApolloAPI.sx_Eof() AndAlso Trim(Apollo.ApolloAPI.sx_GetString("T_DESCR")) = Trim(sDescr.Text) Then
                Apollo.ApolloAPI.sx_Close()
                MsgBox("Essa entrada já existe", MsgBoxStyle.Exclamation)

            Else
                ' Appends an empty record and fills both fields. The new row appears in sorted
                ' position after the reload.
                Apollo.ApolloAPI.sx_AppendBlank()
                Apollo.ApolloAPI.sx_PutString("T_DESCR", sDescr.Text)
                Apollo.ApolloAPI.sx_PutString("T_EMBALA", sEmbala.Text)
                Apollo.ApolloAPI.sx_Commit()
                Apollo.ApolloAPI.sx_Close()

                GroupBox1.Visible = False
                Grid1.Height = 368

                Get_Table_Items()
                Grid1.Focus()

            End If

        End If

    End Function

    Private Sub sEmbala_KeyDownEvent(ByVal sender As System.Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sEmbala.KeyDownEvent

        ' Tab or Enter in the second field is the only save trigger. The first field reacts only
        ' to Escape, so the user tabs through it to reach this one.
        If e.keyCode = Keys.Tab Or e.keyCode = Keys.Enter Then
            xEditUpdate()

        ElseIf e.keyCode = Keys.Escape Then

            ' Escape drops the edit without writing, hides the panel and reloads the grid. The
            ' same steps run from the first field.
            GroupBox1.Visible = False
            Grid1.Height = 368

            Get_Table_Items()
            Grid1.Focus()

        End If

    End Sub

    Private Sub sDescr_KeyDownEvent(ByVal sender As System.Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sDescr.KeyDownEvent

        If e.keyCode = Keys.Escape Then

            GroupBox1.Visible = False
            Grid1.Height = 368

            Get_Table_Items()
            Grid1.Focus()

        End If

    End Sub

End Class
