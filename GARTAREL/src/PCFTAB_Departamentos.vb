' Shows the department table held in Dranovik1.fPCFDPT in a grid of code, name and record number,
' and lets the user add, modify, delete and print entries from menu items or single keys. Modify
' and Delete first arm the grid through the shared Dranovik1.mGridActive and Dranovik1.mFunction
' flags. A later click or Enter on a row then stores that row's record number in mTblRec and
' either loads the edit fields or deletes the record. xEditUpdate saves the fields, using
' mFunction to choose between rewriting mTblRec and appending. Every change ends by rebuilding the
' grid from the file.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Apollo.ApolloAPI
Imports System.IO
Imports C1.Win.C1FlexGrid

Public Class PCFTAB_Departamentos

    Private Tbl As DataTable = New DataTable("Table")
    ''' <summary>
    ''' Record number of the grid row last picked, set by xDecideWhatToDo; the Modify save both
    ''' jumps to it and excludes it from the duplicate-code check, so it must be set before that
    ''' save.
    ''' </summary>
    Dim mTblRec As Double

    ''' <summary>
    ''' The grid starts at full height with the edit box hidden; each path that shows GroupBox1
    ''' shrinks the grid to 320 and each close restores 400.
    ''' </summary>
    Private Sub PCFTAB_Departamentos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xSetTooltips()
        Get_Table_Items()
        Me.ContextMenu = TabContext
        Grid1.Focus()
        GroupBox1.Visible = False
        Grid1.Height = 400
    End Sub

    Private Sub Get_Table_Items()

        ' Cutting the grid back to one row before refilling stops repeated reloads from stacking
        ' duplicate rows.
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = SelectionModeEnum.Row
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.HighLight = HighLightEnum.Never
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.ShowCursor = False

        Dim K As Object = XUSE(Dranovik1.fPCFDPT, "EXCLUSIVE")

        Dim mDTbl As Object
        ' Setting the PCFDPT1 tag as the order makes the rows arrive sorted by A_CODE rather than
        ' in record order.
        mDTbl = sx_IndexTag(Dranovik1.fPCFDPT, "PCFDPT1", "A_CODE", 0, 0, "")
        Call sx_SetOrder(sx_TagArea("PCFDPT1"))
        Call sx_GoTop()
        Do While sx_Eof() = 0
            Dim mLine As String
            ' AddItem splits on tabs, so the leading tab leaves column 0 empty and puts the code,
            ' name and record number in the next columns; xDecideWhatToDo reads the record number
            ' from the last column, so it has to stay there.
            mLine = vbTab
            mLine = mLine & sx_GetString("A_CODE") & vbTab
            mLine = mLine & sx_GetString("A_NAME") & vbTab
            mLine = mLine & CStr(sx_RecNo()) & vbTab
            Grid1.AddItem(mLine)
            Call sx_Skip(1)
        Loop
        Call sx_Close()
        Grid1.Refresh()
        ' Clearing mFunction here means a row click after any reload changes no data until M or E
        ' is chosen again, even if mGridActive is still True.
        Dranovik1.mFunction = ""

        Me.Focus()
        Grid1.Focus()

    End Sub

    Function xSetTooltips()
        Dim mTTip As Object
        Dim mCode As Object = "O código que identifica o Departamento"
        Dim mName As Object = "O nome do Departamento"
        Dim mClose As Object = "Sai deste ecrã"

        'Coloca os tooltips
        ToolTip1.SetToolTip(Grid1, mTTip)

        ToolTip1.SetToolTip(sCode, mCode)
        ToolTip1.SetToolTip(sName, mName)
        ToolTip1.SetToolTip(btnReturn, mClose)

    End Function

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposing the form closes the screen.
        Me.Dispose()
    End Sub

    Private Sub miAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miAdd.Click
        ' An empty mFunction is what sends xEditUpdate down its append path.
        GroupBox1.Visible = True
        Grid1.Height = 320
        Dranovik1.mFunction = ""
        sCode.Text = VB.Space(4)
        sName.Text = VB.Space(30)
        sCode.Focus()
    End Sub

    Private Sub miMod_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miMod.Click
        ' Only arms the grid in green; the record is not read until a row is clicked or Enter is
        ' pressed, which runs xDecideWhatToDo.
        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        Dranovik1.mGridActive = True
        Dranovik1.mFunction = "Modify"
    End Sub

    Private Sub miDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miDel.Click
        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        Dranovik1.mGridActive = True
        Dranovik1.mFunction = "Delete"
    End Sub

    Private Sub miPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miPrint.Click
        ' CRPrint takes its report path, filter and title from the shared Dranovik1 fields set
        ' here, so they must be filled before the dialog is shown; a missing report file only
        ' shows a message.
        Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFDPT.rpt"
        If File.Exists(Dranovik1.mReport) = True Then
            Dranovik1.mFilter = ""
            Dranovik1.mSubRep = ""
            Dranovik1.mChangeSeq = True
            Dranovik1.mRepName = "Tabela de Departamentos"
            Dim CRPrintDlg As New CRPrint
            CRPrintDlg.ShowDialog()
            CRPrintDlg.Dispose()
        Else
            MsgBox("Mapa não definido", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub Grid1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.Click
        xDecideWhatToDo()
    End Sub

    ''' <summary>
    ''' Does nothing unless the grid is armed, and skips clicks on the header row. For example, if
    ''' the second data row (grid row 2) shows record number 7 in its last column, mTblRec becomes 7
    ''' and the green styling is reset.
    ''' </summary>
    Function xDecideWhatToDo()
        Dim mModify As Object
        Dim mDelete As Object
        If Dranovik1.mGridActive = True Then
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            mTblRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.LightGoldenrodYellow
            If Dranovik1.mFunction = "Modify" Then
                GroupBox1.Visible = True
                Grid1.Height = 320
                ' The file is only read here and closed again; the edited values are written later
                ' by xEditUpdate, which reopens the file and goes back to mTblRec.
                mModify = XUSE(Dranovik1.fPCFDPT, "RW")
                Call sx_Go(mTblRec)
                sCode.Text = sx_GetString("A_CODE")
                sName.Text = sx_GetString("A_NAME")
                Call sx_Close()
                sCode.Focus()
            End If
            If Dranovik1.mFunction = "Delete" Then
                If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Elimina") = vbYes Then
                    mDelete = XUSE(Dranovik1.fPCFDPT, "RW")
                    Call sx_Go(mTblRec)
                    Call sx_Delete()
                    Call sx_Close()
                    ' Reloading after the delete refreshes the record numbers shown and clears
                    ' mFunction, so a second click does not delete another row.
                    Get_Table_Items()
                End If
            End If
        End If
    End Function
    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        Dim mKey As Short
        ' Escape (27) and Enter (13) arrive as characters, so their Asc codes match the Keys
        ' values they are compared with.
        mKey = Asc(e.KeyChar)
        If mKey = Keys.Escape Then ' Se Escape
            Dranovik1.mGridActive = False
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.LightGoldenrodYellow
            Exit Sub
        End If
        If e.KeyChar = "/" Then
            Me.TabContext.Show(Me, New Point(450, 200))
            Exit Sub
        End If
        If mKey = Keys.Enter Then
            If Dranovik1.mGridActive = True Then
                xDecideWhatToDo()
            End If
        Else
            ' The letter keys repeat the Add, Modify, Delete (E) and Print (I) menu handlers; they
            ' apply only when the key is not Enter.
            If e.KeyChar = "A" Or e.KeyChar = "a" Then
                Dranovik1.mFunction = ""
                GroupBox1.Visible = True
                Grid1.Height = 320
                sCode.Text = VB.Space(4)
                sName.Text = VB.Space(30)
                sCode.Focus()
                Exit Sub
            End If
            If e.KeyChar = "M" Or e.KeyChar = "m" Then
                Grid1.HighLight = HighLightEnum.WithFocus
                Grid1.FocusRect = FocusRectEnum.Solid
                Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
                Grid1.Refresh()
                Grid1.Focus()
                Dranovik1.mGridActive = True
                Dranovik1.mFunction = "Modify"
                Exit Sub
            End If
            If e.KeyChar = "E" Or e.KeyChar = "e" Then
                Grid1.HighLight = HighLightEnum.WithFocus
                Grid1.FocusRect = FocusRectEnum.Solid
                Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
                Grid1.Refresh()
                Grid1.Focus()
                Dranovik1.mGridActive = True
                Dranovik1.mFunction = "Delete"
                Exit Sub
            End If
            If e.KeyChar = "I" Or e.KeyChar = "i" Then
                Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFDPT.rpt"
                If File.Exists(Dranovik1.mReport) = True Then
                    Dranovik1.mFilter = ""
                    Dranovik1.mSubRep = ""
                    Dranovik1.mChangeSeq = True
                    Dranovik1.mRepName = "Tabela de Departamentos"
                    Dim CRPrintDlg As New CRPrint
                    CRPrintDlg.ShowDialog()
                    CRPrintDlg.Dispose()
                Else
                    MsgBox("Mapa não definido", MsgBoxStyle.Information)
                End If
                Exit Sub
            End If
        End If
    End Sub

    Function xEditUpdate()
        Dim K As Object

        ' Both fields must be non-blank after trimming; on failure the edit box stays open with
        ' focus on the code.
        If VB.Trim(sCode.Text) = "" Or VB.Trim(sName.Text) = "" Then
            MsgBox("Código e nome têm de ser entrados", MsgBoxStyle.Exclamation)
            sCode.Focus()
            Exit Function
        End If

        If Dranovik1.mFunction = "Modify" Then
            K = XUSE(Dranovik1.fPCFDPT, "EXCLUSIVE")
            Call sx_SetOrder(sx_TagArea("PCFDPT1"))
            Call sx_Seek(sCode.Text)
            ' Excluding mTblRec lets a record be saved with its own code unchanged. For example,
            ' editing record 7 with code D1 seeks to record 7 itself and passes, but changing it
            ' to D2 while record 9 holds D2 is rejected.
            If Not sx_Eof() AndAlso VB.Trim(sx_GetString("A_CODE")) = VB.Trim(sCode.Text) AndAlso sx_RecNo() <> mTblRec Then
                Call sx_Close()
                MsgBox("Essa entrada já existe", MsgBoxStyle.Exclamation)
                Exit Function
            End If
            ' The seek has moved the file position, so the write must first return to the chosen
            ' record.
            Call sx_Go(mTblRec)

            Call sx_PutString("A_CODE", sCode.Text)
            Call sx_PutString("A_NAME", sName.Text)

            Call sx_Commit()
            Call sx_Close()
            GroupBox1.Visible = False
            Grid1.Height = 400
            Get_Table_Items()
            Grid1.Focus()
            Exit Function
        End If
        ' The add path looks for an existing code, as Modify does before it writes to mTblRec.
        K = XUSE(Dranovik1.fPCFDPT, "EXCLUSIVE")
        Call sx_SetOrder(sx_TagArea("PCFDPT1"))
        Call sx_Seek(sCode.Text)
        ' The code counts as already present when the seek lands on an entry with that same code,
        ' not on a longer one that only starts with it. The seek uses the untrimmed text.
        If Not sx_Eof() AndAlso VB.Trim(sx_GetString("A_CODE")) = VB.Trim(sCode.Text) Then
            Call sx_Close()
            MsgBox("Essa entrada já existe", MsgBoxStyle.Exclamation)
            Exit Function
        End If

        ' A new blank record is appended and then filled; the checks above have already rejected a
        ' duplicate code.
        Call sx_AppendBlank()
        Call sx_PutString("A_CODE", sCode.Text)
        Call sx_PutString("A_NAME", sName.Text)

        Call sx_Commit()
        Call sx_Close()
        GroupBox1.Visible = False
        Grid1.Height = 400
        Get_Table_Items()
        Grid1.Focus()

    End Function

    ''' <summary>
    ''' Only the name field saves, on Tab or Enter; Escape in either field drops the edits and
    ''' reloads the grid.
    ''' </summary>
    Private Sub sName_KeyDownEvent(ByVal sender As System.Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sName.KeyDownEvent
        If e.keyCode = Keys.Tab Or e.keyCode = Keys.Enter Then
            xEditUpdate()
        End If
        If e.keyCode = Keys.Escape Then
            GroupBox1.Visible = False
            Grid1.Height = 400
            Get_Table_Items()
            Grid1.Focus()
        End If
    End Sub

    Private Sub sCode_KeyDownEvent(sender As Object, e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sCode.KeyDownEvent
        If e.keyCode = Keys.Escape Then
            GroupBox1.Visible = False
            Grid1.Height = 400
            Get_Table_Items()
            Grid1.Focus()
        End If
    End Sub

End Class
