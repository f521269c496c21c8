' Maintains the warehouse table: the form loads every record of the table file into a read-only
' grid, then lets the user add, modify, delete or print entries through menu items or single-key
' shortcuts. Add opens the edit box blank, while Modify and Delete first arm the grid (mGridActive
' plus mFunction). The next click or Enter on a row then copies that row's record number from the
' grid's last column into mTblRec. Modify loads the record into the edit boxes and xEditUpdate
' writes it back, while Delete removes it at once after confirmation. Each save or delete ends by
' reloading the grid, which also resets mFunction to add mode.
Imports Apollo.ApolloAPI

Public Class PCFTAB_Armazens
    Dim Tbl As New DataTable("Table")
    ''' <summary>
    ''' Record number of the row chosen in the grid. xDecideWhatToDo sets it, and the Modify and
    ''' Delete paths use it to reposition the table with sx_Go.
    ''' </summary>
    Dim mTblRec As Double

    ''' <summary>
    ''' The edit box stays hidden until an add or a chosen Modify row shows it. The grid is 400 high
    ''' while browsing and 320 while editing, the pair used throughout the form.
    ''' </summary>
    Private Sub PCFTAB_Armazens_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xSetTooltips()
        Get_Table_Items()
        Grid1.Focus()
        GroupBox1.Visible = False
        Grid1.Height = 400
    End Sub

    Private Sub Get_Table_Items()

        ' Keeps only the header row, so each reload after a change rebuilds the list instead of
        ' appending duplicates.
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ShowCursor = False

        ' Opens the table exclusively and indexes it on A_CODE, so rows are listed in code order.
        DranovikX.XUSE(fPCFARM, "EXCLUSIVE")
        sx_IndexTag(fPCFARM, "PCFARM1", "A_CODE", 0, 0, "")

        sx_SetOrder(sx_TagArea("PCFARM1"))
        sx_GoTop()

        While sx_Eof() = 0

            Dim sGridStr As String

            ' The leading tab leaves the fixed first column empty, and the record number goes last
            ' so xDecideWhatToDo can read it back. Record 3 with code B yields Tab, B, Tab, its
            ' name, Tab, 3, Tab.
            sGridStr = vbTab
            sGridStr = sGridStr & sx_GetString("A_CODE") & vbTab
            sGridStr = sGridStr & sx_GetString("A_NAME") & vbTab
            sGridStr = sGridStr & CStr(sx_RecNo()) & vbTab
            Grid1.AddItem(sGridStr)
            sx_Skip(1)

        End While

        ' The table is closed after loading, and every later operation reopens it itself.
        sx_Close()

        Grid1.Refresh()
        ' Clearing the mode means every reload returns the form to add mode. A grid click then
        ' picks neither Modify nor Delete until M or E, or their menu items, set a mode again,
        ' even though mGridActive may still be True.
        mFunction = ""
        Focus()
        Grid1.Focus()

    End Sub

    Function xSetTooltips()

        Dim s1 As Object, s2 As Object, s3 As Object, s4 As Object

        s1 = "O código que identifica o Armazém (A a J)"
        s2 = "O nome do Armazém"
        s3 = "Sai deste ecrã"

        ToolTip1.SetToolTip(Grid1, s4)
        ToolTip1.SetToolTip(sCode, s1)
        ToolTip1.SetToolTip(sName, s2)
        ToolTip1.SetToolTip(btnReturn, s3)

    End Function

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        Me.Dispose()

    End Sub


    Private Sub miAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mxAdd.Click
        mFunction = ""

        GroupBox1.Visible = True
        Grid1.Height = 320
        ' The boxes are blank-padded to the field widths. xEditUpdate trims them, so an untouched
        ' box still counts as empty.
        sCode.Text = Space(4)
        sName.Text = Space(30)
        sCode.Focus()

    End Sub

    Private Sub miMod_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mxMod.Click


        ' Modify only arms the grid. The record is read when a row is then clicked or Enter is
        ' pressed.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Modify"


    End Sub

    Private Sub miDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mxDel.Click

        ' Arms the grid the same way as Modify, but the chosen row is deleted after a yes/no
        ' prompt.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Delete"


    End Sub

    Private Sub miPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mxPrint.Click

        ' The report file is looked for under mPath8. If it is missing, only a message is shown
        ' and no settings are changed.
        mReport = mPath8 & "CR_PCFARM.rpt"

        If System.IO.File.Exists(mReport) Then

            mFilter = ""
            mSubRep = ""
            mChangeSeq = True
            mRepName = "Tabela de Armazéns"
            Dim objList = New CRPrint
            objList.ShowDialog()
            objList.Dispose()

        Else

            MsgBox("Mapa não definido", MsgBoxStyle.Information)

        End If
    End Sub


    Private Sub Grid1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.Click
        xDecideWhatToDo()
    End Sub

    Function xDecideWhatToDo()

        ' Does nothing unless Modify or Delete armed the grid. It also ignores the header row,
        ' where Row is below Rows.Fixed.
        If mGridActive Then

            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            ' The last column holds the record number stored by Get_Table_Items.
            mTblRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow

            If mFunction = "Modify" Then

                GroupBox1.Visible = True
                Grid1.Height = 320
                ' The table is opened only to copy the fields into the edit boxes and is closed
                ' again. xEditUpdate reopens it to save, with mFunction still set to Modify.
                DranovikX.XUSE(fPCFARM, "RW")
                sx_Go(mTblRec)
                sCode.Text = sx_GetString("A_CODE")
                sName.Text = sx_GetString("A_NAME")
                sx_Close()
                sCode.Focus()

            End If


            If mFunction = "Delete" Then

                If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Elimina") = MsgBoxResult.Yes Then

                    DranovikX.XUSE(fPCFARM, "RW")
                    sx_Go(mTblRec)
                    sx_Delete()
                    sx_Close()
                    ' The reload also sets mFunction back to empty.
                    Call Get_Table_Items()

                End If

            End If


        End If

    End Function

    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress

        Dim sChar As Short
        Dim pX As Integer, pY As Integer

        sChar = Asc(e.KeyChar)

        ' Escape disarms the grid and drops the highlight but leaves mFunction as it was. The next
        ' M, E or menu choice sets it again.
        If sChar = Asc(Chr(Keys.Escape)) Then
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub
        End If

        If e.KeyChar = "/" Then

            ' The menu opens at a fixed point relative to the form, not at the current row.
            pX = 450
            pY = 200
            TabContext.Show(Me, New Point(pX, pY))
            Exit Sub

        End If

        ' Enter acts like a click only while the grid is armed, and otherwise falls through to the
        ' letter checks.
        If sChar = Asc(Chr(Keys.Enter)) Then

            If mGridActive Then

                Call xDecideWhatToDo()
                Exit Sub

            End If

        End If


        If e.KeyChar = "A" Or e.KeyChar = "a" Then ' This key is like Insert record
            mFunction = ""
            GroupBox1.Visible = True
            Grid1.Height = 320
            sCode.Text = Space(4)
            sName.Text = Space(30)
            sCode.Focus()
            Exit Sub
        End If

        If e.KeyChar = "M" Or e.KeyChar = "m" Then ' This key is like Modify record

            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            Grid1.Refresh()
            Grid1.Focus()
            mGridActive = True
            mFunction = "Modify"
            Exit Sub
        End If

        If e.KeyChar = "E" Or e.KeyChar = "e" Then ' This key is like Delete record
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            Grid1.Refresh()
            Grid1.Focus()
            mGridActive = True
            mFunction = "Delete"
            Exit Sub
        End If

        If e.KeyChar = "I" Or e.KeyChar = "i" Then ' This key is like Print
            mReport = mPath8 & "CR_PCFARM.rpt"

            If System.IO.File.Exists(mReport) Then

                mFilter = ""
                mSubRep = ""
                mChangeSeq = True
                mRepName = "Tabela de Armazéns"
                Dim objList = New CRPrint
                objList.ShowDialog()
                objList.Dispose()

            Else

                MsgBox("Mapa não definido", MsgBoxStyle.Information)

            End If


        End If

    End Sub

    Function xEditUpdate()

        ' Runs when Tab or Enter is pressed in the name box. Validation happens before the table
        ' is opened, so these early exits need no close.
        If Trim(sCode.Text) = "" Or Trim(sName.Text) = "" Then

            MsgBox("Código e nome têm de ser entrados", MsgBoxStyle.Exclamation)
            sCode.Focus()
            Exit Function

        End If

        ' One letter, compared as strings: "C" passes, "K", "0" and "B1" are rejected.
        If Len(Trim(sCode.Text)) <> 1 Or Trim(sCode.Text) < "A" Or Trim(sCode.Text) > "J" Then

            MsgBox("Código de Armazém tem de ser A a J", MsgBoxStyle.Exclamation)
            sCode.Focus()
            Exit Function

        End If


        ' Modify writes to the record picked in the grid, unless another entry already has the
        ' code; the duplicate seek below is for adds.
        If mFunction = "Modify" Then

            DranovikX.XUSE(fPCFARM, "EXCLUSIVE")

            sx_SetOrder(sx_TagArea("PCFARM1"))
            ' The seek uses the untrimmed text. The test after it trims both sides and excludes
            ' the record being edited, so a record may keep its own code.
            sx_Seek(sCode.Text)
            If Not sx_Eof() AndAlso Trim(sx_GetString("A_CODE")) = Trim(sCode.Text) AndAlso sx_RecNo() <> mTblRec Then
                sx_Close()
                MsgBox("Essa entrada já existe", MsgBoxStyle.Exclamation)
                Exit Function
            End If
            sx_Go(mTblRec)
            sx_PutString("A_CODE", sCode.Text)
            sx_PutString("A_NAME", sName.Text)

            sx_Commit()
            sx_Close()
            GroupBox1.Visible = False
            Grid1.Height = 400
            Call Get_Table_Items()
            Grid1.Focus()
            Exit Function

        End If

        DranovikX.XUSE(fPCFARM, "EXCLUSIVE")

        sx_SetOrder(sx_TagArea("PCFARM1"))

        sx_Seek(sCode.Text)

        ' Any seek that does not end at end of file is taken to mean the code already exists, and
        ' nothing is written.
        If Not sx_Eof() Then

            sx_Close()
            MsgBox("Essa entrada já existe", MsgBoxStyle.Exclamation)

        Else

            ' The new record stores the box text as entered, padding included. Its code has
            ' already passed the one-letter A to J check.
            sx_AppendBlank()
            sx_PutString("A_CODE", sCode.Text)
            sx_PutString("A_NAME", sName.Text)

            sx_Commit()
            sx_Close()
            GroupBox1.Visible = False
            Grid1.Height = 400
            Call Get_Table_Items()
            Grid1.Focus()

        End If

    End Function

    Private Sub sName_KeyDownEvent(ByVal sender As System.Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sName.KeyDownEvent

        If e.keyCode = Keys.Tab Or e.keyCode = Keys.Enter Then
            xEditUpdate()
            Exit Sub
        End If

        ' Escape cancels without saving, and the reload also puts the form back in add mode.
        If e.keyCode = Keys.Escape Then
            GroupBox1.Visible = False
            Grid1.Height = 400
            Call Get_Table_Items()
            Grid1.Focus()
            Exit Sub
        End If

    End Sub

    Private Sub sCode_KeyDownEvent(ByVal sender As System.Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sCode.KeyDownEvent


        ' The code box handles only Escape. Saving is started from the name box.
        If e.keyCode = Keys.Escape Then
            GroupBox1.Visible = False
            Grid1.Height = 400
            Call Get_Table_Items()
            Grid1.Focus()
            Exit Sub
        End If

    End Sub
End Class
