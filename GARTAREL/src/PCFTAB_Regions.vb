Imports Apollo
Public Class PCFTAB_Regions
    Dim Tbl As DataTable = New DataTable("Table")
    Dim mTblRec As Double


    Private Sub PCFTAB_Regions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call xSetTooltips()
        Call Get_Table_Items()
        Me.ContextMenu = TabContext
        Grid1.Focus()
        GroupBox1.Visible = False
        Grid1.Height = 400

    End Sub
    Private Sub Get_Table_Items()
        ' Setting the row count to 1 leaves only the first row, so each reload after an add,
        ' modify or delete rebuilds the list from the file instead of adding to it.
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ShowCursor = False

        ' The regions file is opened for the duration of the load and closed at the end, so no
        ' handle stays open between user actions.
        DranovikX.XUSE(Dranovik1.fPCFREG, "EXCLUSIVE")


        ' Builds the PCFREG1 tag on R_CODE and makes it the active order, so rows are listed in
        ' code order; xEditUpdate later selects this same tag by name for its duplicate check.
        ApolloAPI.sx_IndexTag(Dranovik1.fPCFREG, "PCFREG1", "R_CODE")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFREG1"))
        ApolloAPI.sx_GoTop()


        While ApolloAPI.sx_Eof = 0

            ' Each row starts with a tab, so the code lands in the second column and the record
            ' number comes last; xDecideWhatToDo reads that number back from the grid's last
            ' column to find the file record.
            Dim d As String = Chr(9)

            d = d & ApolloAPI.sx_GetString("R_CODE") & Chr(9)

            d = d & ApolloAPI.sx_GetString("R_NAME") & Chr(9)

            d = d & ApolloAPI.sx_RecNo() & Chr(9)

            Grid1.AddItem(d)
            ApolloAPI.sx_Skip(1)

        End While

        ApolloAPI.sx_Close()
        Grid1.Refresh()
        ' Clearing mFunction here means a Modify or Delete mode does not carry over into a later
        ' save, which would then take the add path.
        mFunction = ""
        Me.Focus()
        Grid1.Focus()
    End Sub
    Public Function xSetTooltips()
        Dim xTAB As Object
        Dim omCODE As Object = "O código da Região (max. 4 caracteres)"
        Dim omNAME As Object = "O nome da Região"
        Dim omReturn As Object = "Sai deste ecrã"
        Dim omGrid As Object

        ToolTip1.SetToolTip(Grid1, omGrid)
        ToolTip1.SetToolTip(sCode, omCODE)
        ToolTip1.SetToolTip(sName, omNAME)
        ToolTip1.SetToolTip(btnReturn, omReturn)

        Return xTAB
    End Function
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Add mode: an empty mFunction sends xEditUpdate down the append branch; the editors are
    ''' filled with blanks sized to the field lengths (4 and 30), and Trim makes all-blank input
    ''' count as empty.
    ''' </summary>
    Private Sub miAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAdd.Click
        mFunction = ""
        GroupBox1.Visible = True
        Grid1.Height = 320
        sCode.Text = Space(4)
        sName.Text = Space(30)
        sCode.Focus()
    End Sub

    ''' <summary>
    ''' Only arms the grid: it highlights, moves to the top row and sets mGridActive, while the
    ''' actual change waits for a click or Enter that reaches xDecideWhatToDo.
    ''' </summary>
    Private Sub miMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMod.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Row = Grid1.TopRow
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Modify"

    End Sub

    Private Sub miDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDel.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Row = Grid1.TopRow
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Delete"
    End Sub
    Private Sub miPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrint.Click
        ' The report file is looked up under mPath8; when it exists, the shared report values are
        ' set, CRPrint is shown modally and then disposed.
        mReport = mPath8 & "CR_PCFREG.rpt"

        If System.IO.File.Exists(mReport) Then
            mFilter = ""
            mSubRep = ""
            mChangeSeq = True
            mRepName = "Tabela de Regiões"
            Dim Printer As CRPrint = New CRPrint
            Printer.ShowDialog()
            Printer.Dispose()

        Else
            MsgBox("Falta definir este mapa " & mReport, MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub Grid1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.Click
        Call xDecideWhatToDo()
    End Sub
    Public Function xDecideWhatToDo()
        Dim xTAB As Object

        ' Nothing happens unless Modify or Delete has armed the grid; a click on a fixed row is
        ' ignored.
        If mGridActive = True Then
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            ' The record number is kept in mTblRec because xEditUpdate needs it after editing; if
            ' the row's last cell holds 7, mTblRec becomes 7 and sx_Go(7) positions on that
            ' record.
            mTblRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            ' The highlight goes back to the idle look, but mGridActive stays True, so a further
            ' click or Enter repeats the chosen action on the row under the cursor.
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow

            If mFunction = "Modify" Then
                GroupBox1.Visible = True
                Grid1.Height = 320
                ' The file is opened only to copy the record into the editors and is then closed;
                ' the write is done later in xEditUpdate under an exclusive open.
                DranovikX.XUSE(Dranovik1.fPCFREG, "RW")


                ApolloAPI.sx_Go(mTblRec)
                sCode.Text = ApolloAPI.sx_GetString("R_CODE")
                sName.Text = ApolloAPI.sx_GetString("R_NAME")
                ApolloAPI.sx_Close()
                sCode.Focus()
            End If
            If mFunction = "Delete" Then
                ' After a confirmed delete, the grid is rebuilt so that its rows and stored record
                ' numbers match the file again.
                If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Elimina") = MsgBoxResult.Yes Then
                    DranovikX.XUSE(Dranovik1.fPCFREG, "RW")
                    ApolloAPI.sx_Go(mTblRec)
                    ApolloAPI.sx_Delete()
                    ApolloAPI.sx_Close()
                    Get_Table_Items()
                End If
            End If

        End If
        Return xTAB
    End Function


    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        Dim iKeyAsc As Short

        ' Escape and Enter are compared through their character codes (27 and 13), which match the
        ' Keys values they are tested against.
        iKeyAsc = Asc(e.KeyChar)

        If iKeyAsc = Keys.Escape Then
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub
        End If
        ' The slash opens the same context menu at a fixed point on the form.
        If e.KeyChar = "/" Then
            TabContext.Show(Me, New Point(450, 200))
            Exit Sub
        End If
        If iKeyAsc = Keys.Enter Then

            If mGridActive = True Then
                xDecideWhatToDo()
                Exit Sub
            End If
        Else
            If e.KeyChar = "A" Or e.KeyChar = "a" Then
                mFunction = ""
                GroupBox1.Visible = True
                Grid1.Height = 320
                sCode.Text = Space(4)
                sName.Text = Space(30)
                sCode.Focus()
            End If
            If e.KeyChar = "M" Or e.KeyChar = "m" Then

                Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
                Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
                Grid1.Refresh()
                Grid1.Focus()
                mGridActive = True
                mFunction = "Modify"
                Exit Sub
            End If
            If e.KeyChar = "E" Or e.KeyChar = "e" Then

                Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
                Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
                Grid1.Refresh()
                Grid1.Focus()
                mGridActive = True
                mFunction = "Delete"
                Exit Sub
            End If
            If e.KeyChar = "I" Or e.KeyChar = "i" Then
                mReport = mPath8 & "CR_PCFREG.rpt"

                If System.IO.File.Exists(mReport) Then
                    mFilter = ""
                    mSubRep = ""
                    mChangeSeq = True
                    mRepName = "Tabela de Regiões"
                    Dim Printer As CRPrint = New CRPrint
                    Printer.ShowDialog()
                    Printer.Dispose()

                Else
                    MsgBox("Falta definir este mapa " & mReport, MsgBoxStyle.Exclamation)
                End If

            End If
        End If

    End Sub
    Public Function xEditUpdate()
        Dim xTAB As Object

        ' Because add mode fills the editors with spaces, an untouched field fails this check and
        ' focus returns to the code.
        If Trim(sCode.Text) = "" Or Trim(sName.Text) = "" Then
            MsgBox("Código e nome têm de ser entrados", MsgBoxStyle.Exclamation)
            sCode.Focus()
        Else
            ' A modify writes over record mTblRec unless another entry already has the code, as a
            ' new entry is checked.
            If mFunction = "Modify" Then
                DranovikX.XUSE(Dranovik1.fPCFREG, "EXCLUSIVE")

                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFREG1"))
                ApolloAPI.sx_Seek(sCode.Text)
                If Not ApolloAPI.sx_Eof() AndAlso Trim(ApolloAPI.sx_GetString("R_CODE")) = Trim(sCode.Text) AndAlso ApolloAPI.sx_RecNo() <> mTblRec Then
                    ApolloAPI.sx_Close()
                    MsgBox("Essa entrada já existe", MsgBoxStyle.Exclamation)
                    ' Leaving early keeps the edit box open with the typed values so the code can
                    ' be corrected.
                    Exit Function
                End If
                ' sx_Seek moved the pointer to wherever the code was found, so the pointer must
                ' return to the chosen record before its fields are overwritten.
                ApolloAPI.sx_Go(mTblRec)

                ApolloAPI.sx_PutString("R_CODE", sCode.Text)
                ApolloAPI.sx_PutString("R_NAME", sName.Text)


                ' After committing and closing, the edit box is hidden, the grid returns to its
                ' full height and the list is reloaded so the change shows in code order.
                ApolloAPI.sx_Commit()
                ApolloAPI.sx_Close()
                GroupBox1.Visible = False
                Grid1.Height = 400
                Get_Table_Items()
                Grid1.Focus()
            Else
                DranovikX.XUSE(Dranovik1.fPCFREG, "EXCLUSIVE")

                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFREG1"))
                ApolloAPI.sx_Seek(sCode.Text)
                ' After sx_Seek, landing on an entry with this same code (not a longer one that only
                ' starts with it) means the code is already present, so the new entry is refused
                ' and the file is closed.
                If Not ApolloAPI.sx_Eof() AndAlso Trim(ApolloAPI.sx_GetString("R_CODE")) = Trim(sCode.Text) Then
                    ApolloAPI.sx_Close()
                    MsgBox("Essa entrada já existe", MsgBoxStyle.Exclamation)

                Else
                    ' A blank record is appended and filled only after the seek found no entry
                    ' with this code.
                    ApolloAPI.sx_AppendBlank()
                    ApolloAPI.sx_PutString("R_CODE", sCode.Text)
                    ApolloAPI.sx_PutString("R_NAME", sName.Text)

                    ApolloAPI.sx_Commit()
                    ApolloAPI.sx_Close()
                    GroupBox1.Visible = False
                    Grid1.Height = 400
                    Get_Table_Items()
                    Grid1.Focus()
                End If
            End If
        End If
        Return xTAB
    End Function
    Private Sub sName_KeyDownEvent(ByVal sender As System.Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sName.KeyDownEvent

        ' Tab or Enter in the name field saves, while Escape drops the edits and reloads the grid.
        If e.keyCode = Keys.Tab Or e.keyCode = Keys.Enter Then
            Call xEditUpdate()
        ElseIf e.keyCode = Keys.Escape Then
            GroupBox1.Visible = False
            Grid1.Height = 400
            Get_Table_Items()
            Grid1.Focus()

        End If
    End Sub

    Private Sub sCode_KeyDownEvent(ByVal sender As System.Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sCode.KeyDownEvent
        ' The code field handles only Escape, which discards the edit the same way as in the name
        ' field; saving is started from the name field.
        If e.keyCode = Keys.Escape Then
            GroupBox1.Visible = False
            Grid1.Height = 400
            Get_Table_Items()
            Grid1.Focus()
        End If
    End Sub
End Class
