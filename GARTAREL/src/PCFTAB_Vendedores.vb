Imports Apollo.ApolloAPI

Public Class PCFTAB_Vendedores
    Dim Tbl As New DataTable("Table")
    ''' <summary>
    ''' Record number of the row last chosen in the grid; 0 means no record is loaded, which sends
    ''' xEditUpdate to its seek-or-append path instead of rewriting a record.
    ''' </summary>
    Dim mTblRec As Double = 0
    ''' <summary>
    ''' Gates xDecideWhatToDo: Escape on the grid clears it, and only the Modify or Delete commands
    ''' (keys or menu) set it again.
    ''' </summary>
    Dim mGridActive As Boolean = True
    ''' <summary>
    ''' Current command, one of "Modify", "Add" or "Delete"; every reload of the grid puts it back
    ''' to "Modify".
    ''' </summary>
    Dim mFunction = "Modify"
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    ''' <summary>
    ''' Tooltips are set first, then the grid is filled from the table, and focus goes to the grid
    ''' so its key commands work at once.
    ''' </summary>
    Private Sub PCFTAB_Vendedores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        xSetTooltips()

        Call Get_Table_Items()

        Grid1.Focus()


        NicePanel1.HeaderText = "Técnicos/Vendedores"
    End Sub
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    ''' <summary>
    ''' Rebuilds the grid from the table; it is called after each save, delete or Escape in the code
    ''' field so the rows and stored record numbers match the file.
    ''' </summary>
    Private Sub Get_Table_Items()
        Dim mLine As String

        ' Keeping one row leaves only the header, so repeated calls don't stack duplicate rows.
        Grid1.Rows.Count = 1

        Grid1.AllowEditing = False

        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None

        Grid1.ShowCursor = False

        ' The file is opened exclusively, and the PCFVEN1 tag on A_CODE is built each time before
        ' reading; setting that order lists the rows by code.
        XUSE(fPCFVEN, "EXCLUSIVE")

        sx_IndexTag(fPCFVEN, "PCFVEN1", "A_CODE", 0, 0, "")

        sx_SetOrder(sx_TagArea("PCFVEN1"))


        sx_GoTop()
        Do Until sx_Eof()

            ' The leading tab leaves the first grid column empty; the record number is placed last
            ' because xDecideWhatToDo reads it from column Cols.Count - 1.
            mLine = vbTab
            mLine = mLine & sx_GetString("A_CODE") & vbTab
            mLine = mLine & sx_GetString("A_NAME") & vbTab
            mLine = mLine & sx_GetString("A_DEPT") & vbTab
            mLine = mLine & sx_RecNo() & vbTab

            Grid1.AddItem(mLine)

            sx_Skip(1)
        Loop
        sx_Close()
        Grid1.Refresh()

        ' Reloading ends any add or delete command, so the next row click opens that row for
        ' editing.
        mFunction = "Modify"
        Me.Focus()

        Grid1.Focus()

    End Sub
#Disable Warning BC42105 ' Function doesn't return a value on all code paths

#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    ''' <summary>
    ''' Attaches help text to the grid, the code and name fields and the return button; the grid
    ''' text lists the single-letter keys handled in Grid1_KeyPress.
    ''' </summary>
    Function xSetTooltips()
        Dim mTooltip As String
        Dim mCode As String
        Dim mName As String
        Dim mExit As String

        mTooltip = "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" & vbCrLf & _
                                "ou então carregue na tecla direita do rato para ver esse menu. " & vbCrLf & _
                                "Opcionalmente pode usar uma das teclas correspondentes às opções" & vbCrLf & _
                                "disponíveis: A= Adiciona, M=Modifica, E=Elimina, I=Imprime"
        mCode = "O código da Vendedor (max. 4 caracteres)"
        mName = "O nome do Vendedor"
        mExit = "Sai deste ecrã"

        ToolTip1.SetToolTip(Grid1, mTooltip)

        ToolTip1.SetToolTip(sCode, mCode)
        ToolTip1.SetToolTip(sName, mName)
        ToolTip1.SetToolTip(btnReturn, mExit)

        Return True

    End Function
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    ''' <summary>
    ''' Disposing the form closes the screen.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' A mouse click runs the current command on the clicked row, just as Enter does.
    ''' </summary>
    Private Sub Grid1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.Click
        Call xDecideWhatToDo()
    End Sub
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    ''' <summary>
    ''' Acts on the selected grid row according to mFunction: Modify copies the record into sCode,
    ''' sName and sDept for editing, Delete removes it after confirmation, and Add does nothing
    ''' here.
    ''' </summary>
    Function xDecideWhatToDo()

        If mGridActive = True Then
            ' The header row holds no record number, so clicks on it are ignored.
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            ' The last column holds the sx_RecNo value saved by Get_Table_Items.
            mTblRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.LightGoldenrodYellow
            ' Only the record number is kept in mTblRec; xEditUpdate rewrites that record when the
            ' fields are saved.
            If mFunction = "Modify" And mTblRec > 0 Then

                XUSE(fPCFVEN, "RW")
                sx_Go(mTblRec)

                sCode.Text = sx_GetString("A_CODE")
                sName.Text = sx_GetString("A_NAME")
                sDept.Text = sx_GetString("A_DEPT")

                sx_Close()

                sCode.Focus()

            End If

            If mFunction = "Delete" Then
                If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Elimina") = MsgBoxResult.Yes Then


                    XUSE(fPCFVEN, "EXCLUSIVE")
                    sx_Go(mTblRec)

                    sx_Delete()
                    ' Packing removes the deleted record from the file, so mTblRec is cleared and
                    ' the grid is reloaded to pick up the record numbers as they now stand.
                    sx_Pack()
                    mTblRec = 0

                    sx_Close()

                    Call Get_Table_Items()

                End If

            End If

        End If

        Return True

    End Function
#Disable Warning BC42105 ' Function doesn't return a value on all code paths

    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress

        '13 = CR
        '27 = Esc
        Dim lKeyCode As Int16 = Asc(e.KeyChar)

        ' Comparing the character code with Keys.Escape and Keys.Enter relies on those enum values
        ' matching the character codes. Escape deactivates the grid so clicks and Enter stop
        ' loading or deleting rows until M or E is pressed.
        If lKeyCode = Keys.Escape Then '=> Esc
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.LightGoldenrodYellow
        ElseIf lKeyCode = Keys.Enter Then 'Cr
            If mGridActive = True Then
                Call xDecideWhatToDo()
            End If
        ElseIf e.KeyChar = "/" Then 'Menu 
            ' The menu opens at a fixed point of the form, not at the cursor.
            Me.ContextMenuStrip1.Show(Me, New Point(450, 200))
        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then  'ADICIONAR
            ' Clearing the fields and setting Add makes the next save take the seek-or-append path
            ' in xEditUpdate.
            mFunction = "Add"
            sCode.Text = ""
            sName.Text = ""
            sDept.Text = ""
            sCode.Focus()
        ElseIf e.KeyChar = "M" Or e.KeyChar = "m" Then  'MODIFICAR
            ' M and E only highlight the grid and set the command; the row is acted on by the next
            ' click or Enter.
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            Grid1.Refresh()
            Grid1.Focus()
            mGridActive = True
            mFunction = "Modify"

        ElseIf e.KeyChar = "E" Or e.KeyChar = "e" Then  'DELETE
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            Grid1.Refresh()

            Grid1.Focus()

            mGridActive = True
            mFunction = "Delete"

        ElseIf e.KeyChar = "I" Or e.KeyChar = "i" Then  'Imprime
            ' The report settings are assigned before CRPrint opens as a modal dialog; if the
            ' report file is not under mPath8, only a warning is shown.
            mReport = mPath8 & "CR_PCFVEN.rpt"
            If System.IO.File.Exists(mReport) Then
                mFilter = ""
                mSubRep = ""
                mChangeSeq = True
                mRepName = "Tabela de Vendedores"
                Dim oForm = New CRPrint
                oForm.ShowDialog()
                oForm.Dispose()
            Else
                Call MsgBox("Falta definir este mapa " & mReport, vbExclamation)
            End If

        End If


    End Sub
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    ''' <summary>
    ''' Validates and saves the edit fields, returning True after a write and False when the code or
    ''' name is blank or, while modifying, the code belongs to another record; btnSave clears the
    ''' fields only on True.
    ''' </summary>
    Public Function xEditUpdate()
        Dim Valid As Boolean
        Valid = True

        If Trim(sCode.Text) = "" Or Trim(sName.Text) = "" Then
            MsgBox("Código e nome têm de ser entrados", vbExclamation)
            Valid = False
            sCode.Focus()
            Return Valid
        End If

        ' The rewrite path needs both Modify and a loaded record; Modify with no row chosen, Add
        ' and Delete all go to the seek-or-append path below.
        If mFunction = "Modify" And mTblRec > 0 Then

            XUSE(fPCFVEN, "EXCLUSIVE")

            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_Seek(sCode.Text)
            ' Duplicate check: editing record 3 to code "V01" while record 7 holds "V01" seeks to
            ' record 7, and 7 <> 3 rejects the save; a seek that lands on record 3 itself passes.
            If Not sx_Eof() AndAlso Trim(sx_GetString("A_CODE")) = Trim(sCode.Text) AndAlso sx_RecNo() <> mTblRec Then
                sx_Close()
                MsgBox("Essa entrada já existe", vbExclamation)
                Return False
            End If

            ' The seek moved the record pointer, so it goes back to the record being edited before
            ' writing.
            sx_Go(mTblRec)

            sx_PutString("A_CODE", sCode.Text)
            sx_PutString("A_NAME", sName.Text)
            sx_PutString("A_DEPT", sDept.Text)


            sx_Commit()

            sx_Close()
            ' Clearing mTblRec means a second save without choosing a row goes to the
            ' seek-or-append path.
            mTblRec = 0

            Call Get_Table_Items()

            Grid1.Focus()

        Else

            XUSE(fPCFVEN, "EXCLUSIVE")

            sx_SetOrder(sx_TagArea("PCFVEN1"))

            ' A seek that finds the code rewrites that record. Adding a code that already exists
            ' changes the existing entry instead of appending a second one. A seek that ends at
            ' Eof, or on a longer code that only starts with this one, appends a new record.
            sx_Seek(sCode.Text)

            If sx_Eof() = 0 AndAlso Trim(sx_GetString("A_CODE")) = Trim(sCode.Text) Then
                sx_PutString("A_CODE", sCode.Text)
                sx_PutString("A_NAME", sName.Text)
                sx_PutString("A_DEPT", sDept.Text)

                sx_Commit()

                sx_Close()

                Call Get_Table_Items()

                Grid1.Focus()
            Else

                sx_AppendBlank()

                sx_PutString("A_CODE", sCode.Text)
                sx_PutString("A_NAME", sName.Text)
                sx_PutString("A_DEPT", sDept.Text)

                sx_Commit()

                sx_Close()

                Call Get_Table_Items()
                Grid1.Focus()


            End If


        End If

        Return Valid

    End Function
#Disable Warning BC42105 ' Function doesn't return a value on all code paths


    ''' <summary>
    ''' Escape in the code field reloads the grid, which resets the command to Modify and abandons
    ''' an add; the typed values stay in the fields.
    ''' </summary>
    Private Sub sCode_KeyDownEvent(ByVal sender As System.Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sCode.KeyDownEvent
        If e.keyCode = Keys.Escape Then 'Esc
            Call Get_Table_Items()
            Grid1.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Same steps as the A key in Grid1_KeyPress.
    ''' </summary>
    Private Sub AdicionaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdicionaToolStripMenuItem.Click
        mFunction = "Add"
        sCode.Text = ""
        sName.Text = ""
        sDept.Text = ""

        sCode.Focus()

    End Sub

    Private Sub ModificaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModificaToolStripMenuItem.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        ' Unlike the M key, the menu also moves the selection to the top visible row, so a row is
        ' ready for Enter or a click.
        Grid1.Row = Grid1.TopRow

        Grid1.Refresh()

        Grid1.Focus()

        mGridActive = True
        mFunction = "Modify"

    End Sub


    ''' <summary>
    ''' Delete counterpart of the Modifica menu item; it also starts at the top visible row.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Grid1.Row = Grid1.TopRow
        Grid1.Refresh()

        Grid1.Focus()

        mGridActive = True
        mFunction = "Delete"


    End Sub
#Disable Warning BC42105 ' Function doesn't return a value on all code paths

    Private Sub ImprimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimeToolStripMenuItem.Click
        mReport = mPath8 & "CR_PCFVEN.rpt"
        If System.IO.File.Exists(mReport) Then
            mFilter = ""
            mSubRep = ""
            mChangeSeq = True
            mRepName = "Tabela de Vendedores"
            Dim oForm = New CRPrint
            oForm.ShowDialog()
            oForm.Dispose()
        Else
            Call MsgBox("Falta definir este mapa " & mReport, vbExclamation)
        End If


    End Sub


    ''' <summary>
    ''' Fields stay filled after a failed save so the user can correct them.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        If xEditUpdate() Then

            sCode.Text = ""
            sName.Text = ""
            sDept.Text = ""
        End If

    End Sub

End Class
