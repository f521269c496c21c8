' Maintains a table of payment-method codes and names stored in a file accessed through the XUSE
' and sx_ calls, showing it in Grid1 and editing it in the GroupBox1 panel. Get_Table_Items reads
' every record in code order into the grid, keeping each record number in the row. Menu items and
' keys set the module-level mFunction and mGridActive. A grid click or Enter then goes through
' xDecideWhatToDo to load or delete the chosen record, and xEditUpdate writes the panel back. Each
' sx_ call works on the file opened by the latest XUSE, so every sequence opens, works and then
' calls sx_Close.
Imports Apollo.ApolloAPI

Public Class PCFTAB_Metodos_Pag
    Inherits System.Windows.Forms.Form
    Dim Tbl As New DataTable("Table")
    ''' <summary>
    ''' Record number of the grid row last picked in selection mode. xDecideWhatToDo sets it and
    ''' xEditUpdate reads it to write a modification back to the same record.
    ''' </summary>
    Dim mTblRec As Double
    ''' <summary>
    ''' The grid is filled first and the edit panel starts hidden, with the grid at its full 400
    ''' height; the panel's show and hide paths switch between 320 and 400.
    ''' </summary>
    Private Sub PCFTAB_Metodos_Pag_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xSetTooltips()
        Get_Table_Items()
        ContextMenu = TabContext
        Grid1.Focus()

        GroupBox1.Visible = False
        Grid1.Height = 400
    End Sub
    Private Sub Get_Table_Items()
        ' Cutting the grid to one row before adding items means a reload replaces the list instead
        ' of appending a second copy.
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ShowCursor = False

        Dim rCode As Object
        Dim rName As Object

        ' The file is opened exclusively and an index tag on C_CODE is requested, so the loop
        ' below can walk the records in code order.
        rCode = XUSE(fPCFMET, "EXCLUSIVE")
        rCode = sx_IndexTag(fPCFMET, "PCFMET1", "C_CODE", 0, 0, "")

        sx_SetOrder(sx_TagArea("PCFMET1"))
        sx_GoTop()
        While sx_Eof() = 0
            ' The leading tab leaves the first column empty. The record number added after code
            ' and name is what xDecideWhatToDo later reads from the grid's last column to locate
            ' the record.
            Dim sItem As String = vbTab
            sItem = sItem & sx_GetString("C_CODE") & vbTab
            sItem = sItem & sx_GetString("C_NAME") & vbTab
            sItem = sItem & sx_RecNo() & vbTab
            Grid1.AddItem(sItem)
            sx_Skip(1)
        End While
        sx_Close()

        Grid1.Refresh()
        ' Clearing the mode here means a following save from the panel takes the append path
        ' unless Modify is chosen again.
        mFunction = ""

        Me.Focus()
        Grid1.Focus()
    End Sub
    Function xSetTooltips()
        Dim rCode As Object

        Dim sCodeHelp As Object = "O código que identifica o Método de Pagamento (max. 1 caracter)"
        Dim sNameHelp As Object = "A descrição do Método de Pagamento"
        Dim bExit As Object = "Sai deste ecrã"
        Dim GridHelp As Object

        ToolTip1.SetToolTip(Grid1, GridHelp)
        ToolTip1.SetToolTip(sCode, sCodeHelp)
        ToolTip1.SetToolTip(sName, sNameHelp)
        ToolTip1.SetToolTip(btnReturn, bExit)

    End Function

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub miAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAdd.Click
        GroupBox1.Visible = True
        Grid1.Height = 320
        ' The fields are filled with spaces, not emptied; xEditUpdate trims them, so an untouched
        ' field still counts as blank.
        sCode.Text = Space(4)
        sName.Text = Space(30)
        mFunction = ""
        sCode.Focus()
    End Sub

    Private Sub miMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMod.Click
        ' The focus highlight is turned on only while the user picks a row. mGridActive lets
        ' xDecideWhatToDo act on the next click or Enter.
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
        ' The report settings go through module-level variables read by the CRPrint form. A
        ' missing report file only produces a message.
        mReport = mPath8 & "CR_PCFMET.rpt"
        If System.IO.File.Exists(mReport) Then
            mFilter = ""
            mSubRep = ""
            mChangeSeq = True
            mRepName = "Tabela de Métodos de Pagamento"
            Dim FrmCRPrint As New CRPrint
            FrmCRPrint.ShowDialog()
            FrmCRPrint.Dispose()
        Else
            MsgBox("Falta definir este mapa " & mReport, MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub Grid1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid1.Click
        xDecideWhatToDo()
    End Sub
    ''' <summary>
    ''' Nothing happens outside selection mode, or when a fixed header row is current. The highlight
    ''' is reset, but mGridActive stays set, so a later click repeats the same Modify or Delete.
    ''' </summary>
    Function xDecideWhatToDo()
        If mGridActive = True Then
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            mTblRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            If mFunction = "Modify" Then
                GroupBox1.Visible = True
                Grid1.Height = 320
                ' This opening only reads the record into the panel and is closed at once; the
                ' write happens later in xEditUpdate, using mTblRec.
                XUSE(fPCFMET, "RW")
                sx_Go(mTblRec)
                sCode.Text = sx_GetString("C_CODE")
                sName.Text = sx_GetString("C_NAME")
                sx_Close()
                sCode.Focus()
            End If

            If mFunction = "Delete" Then
                ' After a confirmed delete the grid is rebuilt, so its record numbers match the
                ' file again.
                If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Elimina") = MsgBoxResult.Yes Then
                    XUSE(fPCFMET, "RW")
                    sx_Go(mTblRec)
                    sx_Delete()
                    sx_Close()
                    Get_Table_Items()
                End If
            End If
        End If
    End Function
    
    Private Sub Grid1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        ' Escape leaves selection mode, "/" opens the context menu at a fixed position, and Enter
        ' acts like a click only in selection mode. The letter keys repeat the menu actions.
        Dim nAscCode As Short = Asc(e.KeyChar)
        If nAscCode = Keys.Escape Then
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub
        End If

        If e.KeyChar = "/" Then
            ' pop up menu with items add, modify, delete, print
            TabContext.Show(Me, New Point(450, 200))
            Exit Sub
        End If

        If nAscCode = Keys.Enter Then
            If mGridActive = True Then
                xDecideWhatToDo()
                Exit Sub
            End If
        End If

        ' Add clears mFunction, so the save takes the append path.
        If e.KeyChar = "A" Or e.KeyChar = "a" Then
            GroupBox1.Visible = True
            Grid1.Height = 320
            sCode.Text = Space(4)
            sName.Text = Space(30)
            mFunction = ""
            sCode.Focus()
            Exit Sub
        End If

        ' Unlike miMod, this keeps the current row instead of jumping to the top visible row.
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

        ' Same print path as miPrint.
        If e.KeyChar = "I" Or e.KeyChar = "i" Then
            mReport = mPath8 & "CR_PCFMET.rpt"
            If System.IO.File.Exists(mReport) Then
                mFilter = ""
                mSubRep = ""
                mChangeSeq = True
                mRepName = "Tabela de Métodos de Pagamento"
                Dim FrmCRPrint As New CRPrint
                FrmCRPrint.ShowDialog()
                FrmCRPrint.Dispose()
            Else
                MsgBox("Falta definir este mapa " & mReport, MsgBoxStyle.Exclamation)
            End If
        End If

    End Sub

    Function xEditUpdate()
        Dim rCode As Object
        ' Both fields must hold something other than spaces; otherwise nothing is opened or
        ' written.
        If Trim(sCode.Text) = "" Or Trim(sName.Text) = "" Then
            MsgBox("Código e nome têm de ser entrados", MsgBoxStyle.Exclamation)
            sCode.Focus()
            Exit Function
        End If
        ' Modify writes back to mTblRec after the same duplicate seek done for new entries; a
        ' match on its own record is allowed.
        If mFunction = "Modify" Then
            rCode = XUSE(fPCFMET, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFMET1"))
            sx_Seek(sCode.Text)
            ' Example: editing record 5 from "A" to "B" while record 2 holds "B": the seek lands
            ' on 2, the trimmed codes match and 2 differs from 5, so the edit is refused. Keeping
            ' "A" lands on record 5 itself and passes.
            If sx_Eof() = 0 AndAlso Trim(sx_GetString("C_CODE")) = Trim(sCode.Text) AndAlso sx_RecNo() <> mTblRec Then
                sx_Close()
                MsgBox("Essa entrada já existe", MsgBoxStyle.Exclamation)
                Exit Function
            End If
            ' The seek moved the record pointer, so it is sent back to the chosen record before
            ' the fields are overwritten.
            sx_Go(mTblRec)
            sx_PutString("C_CODE", sCode.Text)
            sx_PutString("C_NAME", sName.Text)
            sx_Commit()
            sx_Close()

            GroupBox1.Visible = False
            Grid1.Height = 400
            Get_Table_Items()
            Grid1.Focus()
        Else
            rCode = XUSE(fPCFMET, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFMET1"))
            sx_Seek(sCode.Text)
            ' Eof = 0 after the seek on an entry with this same code (not a longer one that only
            ' starts with it) means the code is already in the table, so nothing is appended.
            If sx_Eof() = 0 AndAlso Trim(sx_GetString("C_CODE")) = Trim(sCode.Text) Then
                sx_Close()
                MsgBox("Essa entrada já existe", MsgBoxStyle.Exclamation)
                Exit Function
            End If
            ' A blank record is appended and then filled. The commit comes before the close, and
            ' the grid reload afterwards shows the new code in its sorted place.
            sx_AppendBlank()
            sx_PutString("C_CODE", sCode.Text)
            sx_PutString("C_NAME", sName.Text)
            sx_Commit()
            sx_Close()

            GroupBox1.Visible = False
            Grid1.Height = 400
            Get_Table_Items()
            Grid1.Focus()
        End If

    End Function

    Private Sub sName_KeyDownEvent(ByVal sender As Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sName.KeyDownEvent
        ' Only the name field saves, on Tab or Enter. Escape hides the panel and reloads the grid
        ' without writing anything.
        If e.keyCode = Keys.Tab Or e.keyCode = Keys.Enter Then
            xEditUpdate()
        ElseIf e.keyCode = Keys.Escape Then
            GroupBox1.Visible = False
            Grid1.Height = 400
            Get_Table_Items()
            Grid1.Focus()
        End If
    End Sub

    Private Sub sCode_KeyDownEvent(ByVal sender As Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sCode.KeyDownEvent
        ' The code field handles only Escape, the same cancel as in the name field; other keys
        ' leave saving to the name field.
        If e.keyCode = Keys.Escape Then
            GroupBox1.Visible = False
            Grid1.Height = 400
            Get_Table_Items()
            Grid1.Focus()
        End If
    End Sub

End Class
