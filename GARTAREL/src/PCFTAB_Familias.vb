' Keeps a table of code-and-name entries in the indexed file fPCFFAM, listing them in Grid1 and
' editing them in the GroupBox1 fields. Get_Table_Items reads every record in F_CODE order and
' stores each record number in the row's last column. The menu items and letter keys set mFunction
' and mGridActive, and a later click or Enter on a row lets xDecideWhatToDo load or delete that
' record. Tab or Enter in sName calls xEditUpdate, which appends when mFunction is empty and
' otherwise rewrites the record whose number mTblRec carries over from the grid selection.
Imports C1.Win.C1FlexGrid
Imports Apollo.ApolloAPI
Imports System.Drawing.Color
Imports Microsoft.VisualBasic.Strings

Public Class PCFTAB_Familias
    Dim Tbl As DataTable = New DataTable("Table")
    ''' <summary>
    ''' Record number of the row last picked; xEditUpdate uses it to position the rewrite and to
    ''' tell the edited record apart from a true duplicate.
    ''' </summary>
    Dim mTblRec As Double
    
    Private Sub PCFTAB_Familias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xSetTooltips()
        Get_Table_Items()
        Me.ContextMenu = TabContext
        Grid1.Focus()
        GroupBox1.Visible = False
        ' The grid is 400 high while the edit box is hidden and 320 while it is shown, and every
        ' show or hide below keeps this pairing.
        Grid1.Height = 400
    End Sub
    Private Sub Get_Table_Items()
        ' Keeping one row leaves only the header, so reloads after each add, change or delete do
        ' not pile up rows.
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = 3
        Grid1.FocusRect = 0
        Grid1.HighLight = HighLightEnum.Never
        Grid1.FocusRect = 0
        Grid1.ShowCursor = False
        XUSE(fPCFFAM, "EXCLUSIVE")
        ' The tag is built on F_CODE and set as the order, so rows reach the grid sorted by code
        ' rather than by record position.
        sx_IndexTag(fPCFFAM, "PCFFAM1", "F_CODE", 0, 0, "")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sx_GoTop()
        While sx_Eof() = 0
            ' Each row is an empty cell, then code, name and record number; xDecideWhatToDo reads
            ' the record number from the last column, so it must stay last.
            Dim mItem As String = vbTab
            mItem = mItem & sx_GetString("F_CODE") & vbTab
            mItem = mItem & sx_GetString("F_NAME") & vbTab
            mItem = mItem & sx_RecNo() & vbTab
            Grid1.AddItem(mItem)
            sx_Skip(1)
        End While
        sx_Close()
        Grid1.Refresh()
        ' Clearing mFunction ends any pending Modify or Delete, so each finished save or delete
        ' needs the mode chosen again.
        mFunction = ""
        Me.Focus()
        Grid1.Focus()
    End Sub
    Function xSetTooltips()
        Dim mMsg1 = "O código da Família (max. 5 caracteres)"
        Dim mMsg2 = "O nome da Família"
        Dim mMsg3 = "Sai deste ecrã"
        Dim mMsg26 As Object
        ToolTip1.SetToolTip(Me.Grid1, mMsg26)
        ToolTip1.SetToolTip(Me.sCode, mMsg1)
        ToolTip1.SetToolTip(Me.sName, mMsg2)
        ToolTip1.SetToolTip(Me.btnReturn, mMsg3)

    End Function

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub miAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAdd.Click
        mFunction = ""
        GroupBox1.Visible = True
        Grid1.Height = 320
        ' Fields start as blanks of 4 and 30 spaces; xEditUpdate trims them, so an untouched field
        ' still counts as empty.
        sCode.Text = Space(4)
        sName.Text = Space(30)
        sCode.Focus()
    End Sub

    Private Sub miMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMod.Click
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = DarkSeaGreen
        ' The menu items move the selection to the first visible row; the M and E keys below leave
        ' the current row as it is.
        Grid1.Row = Grid1.TopRow
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Modify"
    End Sub

    Private Sub miDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDel.Click
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = DarkSeaGreen
        Grid1.Row = Grid1.TopRow
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Delete"
    End Sub

    Private Sub miPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrint.Click
        ' When the report file under mPath8 is missing, only a message is shown and no print
        ' dialog opens.
        mReport = mPath8 & "CR_PCFFAM.rpt"
        If IO.File.Exists(mReport) Then
            mFilter = ""
            mSubRep = ""
            mChangeSeq = True
            mRepName = "Tabela de Famílias"
            Dim mCRWiz As New CRPrint
            mCRWiz.ShowDialog()
            mCRWiz.Dispose()
        Else
            MsgBox("Mapa não definido", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub Grid1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.Click
        xDecideWhatToDo()
    End Sub
    Function xDecideWhatToDo()
        If mGridActive Then
            ' Clicks on header rows are ignored and leave the chosen mode active.
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            ' Example: for a row filled from record 7 this reads 7, and sx_Go(7) then positions
            ' both the Modify load and the Delete.
            mTblRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Grid1.FocusRect = 0
            Grid1.HighLight = HighLightEnum.Never
            Grid1.FocusRect = 0
            Grid1.Styles.Focus.BackColor = LightGoldenrodYellow
            'Modify
            If mFunction = "Modify" Then
                GroupBox1.Visible = True
                Grid1.Height = 320
                ' The record is only read here and the file is closed again; xEditUpdate reopens
                ' it exclusively when the change is saved.
                XUSE(fPCFFAM, "RW")
                sx_Go(mTblRec)
                sCode.Text = sx_GetString("F_CODE")
                sName.Text = sx_GetString("F_NAME")
                sx_Close()
                sCode.Focus()
            End If
            'Delete
            If mFunction = "Delete" Then
                If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Elimina") = MsgBoxResult.Yes Then
                    XUSE(fPCFFAM, "RW")
                    sx_Go(mTblRec)
                    sx_Delete()
                    sx_Close()
                    Get_Table_Items()
                End If
            End If
        End If
    End Function

    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        Dim mKeyPressed As Int16
        mKeyPressed = Asc(e.KeyChar)
        ' Esc leaves grid selection without clearing mFunction, and later clicks do nothing
        ' because mGridActive is False.
        If mKeyPressed = Keys.Escape Then 'Esc
            mGridActive = False
            Grid1.FocusRect = 0
            Grid1.HighLight = HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = LightGoldenrodYellow
        ElseIf e.KeyChar = "/" Then
            ' "/" opens the form's context menu at a fixed point.
            TabContext.Show(Me, New Point(450, 200))
        ElseIf mKeyPressed = Keys.Enter Then  'Enter
            If mGridActive Then xDecideWhatToDo()
        Else
            If e.KeyChar = "A" Or e.KeyChar = "a" Then  'Add 
                mFunction = ""
                GroupBox1.Visible = True
                Grid1.Height = 320
                sCode.Text = Space(4)
                sName.Text = Space(30)
                sCode.Focus()
            ElseIf e.KeyChar = "M" Or e.KeyChar = "m" Then 'Modify
                Grid1.HighLight = HighLightEnum.Always
                Grid1.FocusRect = FocusRectEnum.Solid
                Grid1.Styles.Focus.BackColor = DarkSeaGreen
                Grid1.Refresh()
                Grid1.Focus()
                mGridActive = True
                mFunction = "Modify"
            ElseIf e.KeyChar = "E" Or e.KeyChar = "e" Then 'Elimina
                Grid1.HighLight = HighLightEnum.Always
                Grid1.FocusRect = FocusRectEnum.Solid
                Grid1.Styles.Focus.BackColor = DarkSeaGreen
                Grid1.Refresh()
                Grid1.Focus()
                mGridActive = True
                mFunction = "Delete"

            ElseIf e.KeyChar = "I" Or e.KeyChar = "i" Then 'Imprime
                mReport = mPath8 & "CR_PCFFAM.rpt"
                If IO.File.Exists(mReport) Then
                    mFilter = ""
                    mSubRep = ""
                    mChangeSeq = True
                    mRepName = "Tabela de Famílias"
                    Dim mCRWiz As New CRPrint
                    mCRWiz.ShowDialog()
                    mCRWiz.Dispose()
                Else
                    MsgBox("Mapa não definido", MsgBoxStyle.Information)
                End If

            End If
        End If
    End Sub
    Function xEditUpdate()
        ' Nothing is opened or written when either field holds only spaces.
        If Trim(sCode.Text) = "" Or Trim(sName.Text) = "" Then
            MsgBox("Código e nome têm de ser entrados", MsgBoxStyle.Exclamation)
            sCode.Focus()
            Exit Function
        End If
        If mFunction = "Modify" Then
            XUSE(fPCFFAM, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFFAM1"))
            sx_Seek(sCode.Text)
            ' The seek may land on the record being edited, so comparing its number with mTblRec
            ' lets an unchanged code pass. Example: editing record 7 and keeping code A1 finds
            ' record 7 itself and saves, but if record 9 already holds A1 the save stops.
            If Not sx_Eof() AndAlso Trim(sx_GetString("F_CODE")) = Trim(sCode.Text) AndAlso sx_RecNo() <> mTblRec Then
                sx_Close()
                MsgBox("Essa entrada já existe", MsgBoxStyle.Exclamation)
                Exit Function
            End If
            ' Positioning by record number rather than by the seek result makes the picked record
            ' the one overwritten.
            sx_Go(mTblRec)
            sx_PutString("F_CODE", sCode.Text)
            sx_PutString("F_NAME", sName.Text)
            sx_Commit()
            sx_Close()
            GroupBox1.Visible = False
            Grid1.Height = 400
            Get_Table_Items()
            Grid1.Focus()
        Else
            XUSE(fPCFFAM, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFFAM1"))
            ' Seeks the code on the PCFFAM1 tag; reaching end of file, or an entry with a longer code
            ' that only starts with it, means the code is not yet in the table.
            sx_Seek(sCode.Text)
            ' No record is excluded here, so any entry with the same trimmed code blocks the
            ' append.
            If Not sx_Eof() AndAlso Trim(sx_GetString("F_CODE")) = Trim(sCode.Text) Then
                sx_Close()
                MsgBox("Essa entrada já existe", MsgBoxStyle.Exclamation)
            Else
                sx_AppendBlank()
                sx_PutString("F_CODE", sCode.Text)
                sx_PutString("F_NAME", sName.Text)
                sx_Commit()
                sx_Close()
                GroupBox1.Visible = False
                Grid1.Height = 400
                Get_Table_Items()
                Grid1.Focus()
            End If
        End If
    End Function

    Private Sub sName_KeyDownEvent(ByVal sender As System.Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sName.KeyDownEvent
        ' Tab or Enter in the name field is the only save trigger; when a check fails, the edit
        ' box stays open with the typed values.
        If e.keyCode = Keys.Tab Or e.keyCode = Keys.Enter Then
            xEditUpdate()
        End If
        ' Esc discards the edit; nothing is written, and the reload also clears mFunction.
        If e.keyCode = Keys.Escape Then
            GroupBox1.Visible = False
            Grid1.Height = 400
            Get_Table_Items()
            Grid1.Focus()
        End If
    End Sub

    Private Sub sCode_KeyDownEvent(ByVal sender As System.Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sCode.KeyDownEvent
        If e.keyCode = Keys.Escape Then
            GroupBox1.Visible = False
            Grid1.Height = 400
            Get_Table_Items()
            Grid1.Focus()
        End If
    End Sub

End Class
