Imports Infragistics.Win.UltraWinEditors
Imports Apollo.ApolloAPI
Imports FarPoint.Win.Spread

Public Class PCFTAB_Tipos_Cli

    Private Tbl As New DataTable("Table")
    ''' <summary>
    ''' Record number of the row last picked in the grid, read from its last column; xEditUpdate
    ''' writes to this record in Modify mode.
    ''' </summary>
    Dim mTblRec As Double
    Dim w_file As String
    Dim x

    Private Sub PCFTAB_Tipos_Cli_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        w_file = mPath1 & "PCFTIP.DBF"
        If IO.File.Exists(w_file) = False Then
            xCreatePCFTIP()
        End If

        ' The table is opened exclusively for the pack and for building the PCFTIP1 tag, then
        ' closed, because Get_Table_Items opens it again on its own.
        XUSE(fPCFTIP, "EXCLUSIVE")
        sx_Pack() : x = sx_IndexTag("PCFTIP", "PCFTIP1", "T_CODE", 0, 0, "")
        sx_Close()
        xSetTooltips()
        Get_Table_Items()
        Me.ContextMenu = TabContext
        Grid1.Focus()
        ' The edit panel starts hidden; whenever it is shown the grid shrinks to 320, and it
        ' returns to 400 when the panel is hidden again.
        GroupBox1.Visible = False
        Grid1.Height = 400
    End Sub
    
    ''' <summary>
    ''' Refills Grid1 in T_CODE order with one row per record: an empty first cell, the code, the
    ''' name and the record number, which xDecideWhatToDo reads back from the last column.
    ''' </summary>
    Private Sub Get_Table_Items()
        Dim w_itm As String
        ' Keeping only the first row stops a reload from adding the records a second time.
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ShowCursor = False
        XUSE(fPCFTIP, "EXCLUSIVE") : x = sx_IndexTag(fPCFTIP, "PCFTIP1", "T_CODE", 0, 0, "")
        sx_SetOrder(sx_TagArea("PCFTIP1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            w_itm = vbTab
            w_itm = w_itm & sx_GetString("T_CODE") & vbTab
            w_itm = w_itm & sx_GetString("T_NAME") & vbTab
            w_itm = w_itm & sx_RecNo & vbTab
            Grid1.AddItem(w_itm)
            sx_Skip(1)
        Loop
        sx_Close()
        Grid1.Refresh()
        ' Clearing mFunction here means a later click on a row does nothing until M or E, or the
        ' menu, picks a mode again, even while mGridActive is still set.
        mFunction = ""
        Me.Focus() : Grid1.Focus()
    End Sub
    Function xSetTooltips()
        Dim w_msg1, w_msg2, w_msg3, w_msg4, w_msg5 As Object
        w_msg1 = "O código que identifica o Tipo de Cliente (max. 1 caracter)"
        w_msg2 = "A descrição do Tipo de Cliente"
        w_msg3 = "Sai deste ecrã"

        w_msg5 = Nothing

        ' The grid gets Nothing as its tooltip, so no tip is shown over it.
        ToolTip1.SetToolTip(Grid1, w_msg5)
        ToolTip1.SetToolTip(sCode, w_msg1)
        ToolTip1.SetToolTip(sName, w_msg2)
        ToolTip1.SetToolTip(btnReturn, w_msg3)
    End Function

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Add mode: an empty mFunction sends xEditUpdate to its append branch, and the space-filled
    ''' editors count as empty under its trim check.
    ''' </summary>
    Private Sub miAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAdd.Click
        mFunction = ""
        GroupBox1.Visible = True
        Grid1.Height = 320
        sCode.Text = Space(1)
        sName.Text = Space(30)
        sCode.Focus()
    End Sub
    Private Sub miMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMod.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        ' The menu starts the selection at the top visible row; the keyboard M and E keys leave
        ' the current row unchanged.
        Grid1.Row = Grid1.TopRow
        Grid1.Refresh() : Grid1.Focus()
        mGridActive = True
        mFunction = "Modify"
    End Sub
    Private Sub miDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDel.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Row = Grid1.TopRow
        Grid1.Refresh() : Grid1.Focus()
        mGridActive = True
        mFunction = "Delete"
    End Sub
    Private Sub miPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrint.Click
        mReport = mPath8 + "CR_PCFTIP.rpt"
        If IO.File.Exists(mReport) Then
            mFilter = ""
            mSubRep = ""
            mChangeSeq = True
            mRepName = "Tipos de Cliente"
            Dim Impres As New CRPrint()
            Impres.ShowDialog()
            Impres.Dispose()
        Else
            MsgBox("Falta definir este mapa " + mReport, vbExclamation + vbOKOnly)
        End If
    End Sub
    Private Sub Grid1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.Click
        xDecideWhatToDo()
    End Sub
    ''' <summary>
    ''' Runs only while mGridActive is set and ignores the fixed header rows. In Modify mode it
    ''' loads the picked record into the editors; in Delete mode it asks for confirmation, then
    ''' deletes the record and reloads the grid.
    ''' </summary>
    Function xDecideWhatToDo()
        If mGridActive Then
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            ' For a row with code A stored in record 5, mTblRec becomes 5, and the later sx_Go
            ' calls move to that record.
            mTblRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow

            If mFunction = "Modify" Then
                GroupBox1.Visible = True
                Grid1.Height = 320
                XUSE(fPCFTIP, "RW") : sx_Go(mTblRec)
                sCode.Text = sx_GetString("T_CODE")
                sName.Text = sx_GetString("T_NAME")
                sx_Close()
                sCode.Focus()
            End If

            If mFunction = "Delete" Then
                x = MsgBox("Tem a certeza?", vbYesNo, "Elimina")
                If x = vbYes Then
                    ' Reloading afterwards keeps the grid rows and the record numbers in their
                    ' last column in line with the table.
                    XUSE(fPCFTIP, "RW") : sx_Go(mTblRec) : sx_Delete() : sx_Close()
                    Get_Table_Items()
                End If
            End If
        End If
    End Function
    ''' <summary>
    ''' Escape leaves row-picking mode and "/" opens the context menu at a fixed point. The letter
    ''' keys are checked only when the key is not Enter, and Enter acts only while a row is being
    ''' picked.
    ''' </summary>
    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        Dim t As Short = Asc(e.KeyChar)
        If t = Keys.Escape Then       'ESCAPE
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub
        End If
        If e.KeyChar = "/" Then   'SLASH
            TabContext.Show(Me, New System.Drawing.Point(450, 200))
            Exit Sub
        End If
        If t = Keys.Enter Then       'ENTER
            If mGridActive Then
                xDecideWhatToDo() : Exit Sub
            End If
        Else
            If e.KeyChar = "A" Or e.KeyChar = "a" Then
                mFunction = ""
                GroupBox1.Visible = True
                Grid1.Height = 320
                sCode.Text = Space(1)
                sName.Text = Space(30)
                sCode.Focus()
            ElseIf e.KeyChar = "M" Or e.KeyChar = "m" Then
                Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
                Grid1.Refresh() : Grid1.Focus()
                mGridActive = True : mFunction = "Modify" : Exit Sub
            ElseIf e.KeyChar = "E" Or e.KeyChar = "e" Then
                Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
                Grid1.Refresh() : Grid1.Focus()
                mGridActive = True : mFunction = "Delete" : Exit Sub
            ElseIf e.KeyChar = "I" Or e.KeyChar = "i" Then
                mReport = mPath8 + "CR_PCFTIP.rpt"
                If IO.File.Exists(mReport) Then
                    mFilter = ""
                    mSubRep = ""
                    mChangeSeq = True
                    mRepName = "Tabela de Tipos de Cliente"
                    Dim Impres As New CRPrint()
                    Impres.ShowDialog()
                    Impres.Dispose()
                Else
                    MsgBox("Falta definir este mapa " + mReport, vbExclamation + vbOKOnly)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Saves the edit panel; both fields must be non-blank after trimming. In Modify mode the seek
    ''' on the new code refuses the change only when it lands on a record with the same trimmed code
    ''' and a different record number. Editing record 5 and keeping code A finds record 5 itself and
    ''' passes, while changing it to B, held by record 7, is refused.
    ''' </summary>
    Function xEditUpdate()

        If Trim(sCode.Text) = "" Or Trim(sName.Text) = "" Then
            MsgBox("Código e nome têm de ser entrados", vbExclamation + vbOKOnly)
            sCode.Focus()
        ElseIf mFunction = "Modify" Then
            XUSE(fPCFTIP, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFTIP1"))
            sx_Seek(sCode.Text)
            If Not sx_Eof() AndAlso Trim(sx_GetString("T_CODE")) = Trim(sCode.Text) AndAlso sx_RecNo() <> mTblRec Then
                sx_Close()
                MsgBox("Essa entrada já existe", vbExclamation + vbOKOnly)
                ' The panel stays open after a refusal, so the code can be corrected and saved
                ' again.
                Exit Function
            End If
            ' This writes to the record number captured when the row was picked; another record
            ' with this code refuses the change above.
            sx_Go(mTblRec)
            sx_PutString("T_CODE", sCode.Text)
            sx_PutString("T_NAME", sName.Text)
            sx_Commit()

            sx_Close()
            GroupBox1.Visible = False
            Grid1.Height = 400
            Get_Table_Items() : Grid1.Focus()
        Else
            ' Append mode treats any position that is not Eof after the seek as an existing entry,
            ' so nothing is appended and the panel stays open.
            XUSE(fPCFTIP, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFTIP1"))
            sx_Seek(sCode.Text)
            If Not sx_Eof() Then
                sx_Close()
                MsgBox("Essa entrada já existe", vbExclamation + vbOKOnly)
            Else
                sx_AppendBlank()
                sx_PutString("T_CODE", sCode.Text)
                sx_PutString("T_NAME", sName.Text)
                sx_Commit()

                sx_Close()
                GroupBox1.Visible = False
                Grid1.Height = 400
                Get_Table_Items() : Grid1.Focus()
            End If
        End If
    End Function

    ''' <summary>
    ''' Tab or Enter in the name field saves. Escape drops the edit, hides the panel and reloads the
    ''' grid without writing.
    ''' </summary>
    Private Sub sName_KeyDownEvent(ByVal sender As System.Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sName.KeyDownEvent
        If e.keyCode = Keys.Tab Or e.keyCode = Keys.Enter Then
            xEditUpdate()
        ElseIf e.keyCode = Keys.Escape Then
            GroupBox1.Visible = False
            Grid1.Height = 400
            Get_Table_Items() : Grid1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Only Escape is handled in the code field; saving is triggered from sName.
    ''' </summary>
    Private Sub sCode_KeyDownEvent(ByVal sender As System.Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sCode.KeyDownEvent
        If e.keyCode = Keys.Escape Then
            GroupBox1.Visible = False
            Grid1.Height = 400
            Get_Table_Items() : Grid1.Focus()
        End If
    End Sub
End Class
