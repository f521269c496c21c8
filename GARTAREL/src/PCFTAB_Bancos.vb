Imports Apollo.ApolloAPI

Public Class PCFTAB_Bancos
    Inherits System.Windows.Forms.Form
    Dim Tbl As New DataTable("Table")
    ''' <summary>
    ''' Record number of the row picked in xDecideWhatToDo; xEditUpdate's Modify branch returns to
    ''' it to overwrite that record and to tell it apart from another record holding the same code.
    ''' </summary>
    Dim mTblRec As Double

    Private Sub PCFTAB_Bancos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        xSetTooltips()
        Get_Table_Items()
        Me.ContextMenu = TabContext
        Me.Grid1.Focus()
        Me.GroupBox1.Visible = False
        ' Height 488 is used whenever the edit panel is hidden; every place that shows GroupBox1
        ' shrinks the grid to 336 to make room, and every place that hides it restores 488.
        Me.Grid1.Height = 488
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from scratch; it also runs after each save, delete and Escape, and it
    ''' clears mFunction, so any pending modify or delete is dropped by a reload.
    ''' </summary>
    Private Sub Get_Table_Items()
        Dim mLine As String

        ' Setting Rows.Count to 1 drops every data row and keeps only the header row before the
        ' records are added again.
        Me.Grid1.Rows.Count = 1
        Me.Grid1.AllowEditing = False
        Me.Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.Grid1.ShowCursor = False

        ' Opens fPCFBAN exclusively and builds tag PCFBAN1 over B_CODE, so rows come out ordered
        ' by code; xEditUpdate selects the same tag by name for its duplicate seek. The sx_ calls
        ' that follow take no table argument and work on the table just opened.
        DranovikX.XUSE(fPCFBAN, "EXCLUSIVE")
        sx_IndexTag(fPCFBAN, "PCFBAN1", "B_CODE", 0, 0, "")
        sx_SetOrder(sx_TagArea("PCFBAN1"))

        sx_GoTop()
        ' sx_Eof returns 0 while a record is current; the loop ends once sx_Skip moves past the
        ' last record.
        Do While sx_Eof() = 0

            Dim mBoolean As Object

            ' Account type is shown as a tick: "9" gives False and any other stored value gives
            ' True.
            If sx_GetString("B_ACCT_TP") = "9" Then
                mBoolean = False
            Else
                mBoolean = True
            End If

            ' Each row is one tab-separated string whose first cell is empty; the record number
            ' goes last because xDecideWhatToDo reads it from the grid's last column.
            mLine = Chr(9)
            mLine = mLine & sx_GetString("B_CODE") & Chr(9)
            mLine = mLine & sx_GetString("B_NAME") & Chr(9)
            mLine = mLine & mBoolean & Chr(9)
            mLine = mLine & sx_GetString("B_ACCOUNT") & Chr(9)
            mLine = mLine & sx_GetString("B_NIB") & Chr(9)
            mLine = mLine & sx_GetString("B_TEL") & Chr(9)
            mLine = mLine & sx_GetString("B_FAX") & Chr(9)
            mLine = mLine & sx_RecNo() & Chr(9)

            Me.Grid1.AddItem(mLine)
            sx_Skip(1)

        Loop

        sx_Close()

        Me.Grid1.Refresh()
        mFunction = ""
        Me.Focus()
        Me.Grid1.Focus()
    End Sub

    Function xSetTooltips()
        Dim mMSG As Object
        Dim mTip As Object
        Dim mExit As Object
        Dim mGridTip As Object

        mMSG = "O código do Banco (max. " & "8" & " caracteres)"
        mTip = "O nome do Banco"
        mExit = "Sai deste ecrã"

        ToolTip1.SetToolTip(Me.Grid1, mGridTip)
        ToolTip1.SetToolTip(Me.sCode, mMSG)
        ToolTip1.SetToolTip(Me.sName, mTip)
        ToolTip1.SetToolTip(Me.btnReturn, mExit)

    End Function

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Add mode: mFunction is blank, so xEditUpdate appends a new record instead of overwriting
    ''' mTblRec.
    ''' </summary>
    Private Sub miAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAdd.Click
        mFunction = ""
        Me.GroupBox1.Visible = True
        Me.Grid1.Height = 336

        ' The fields start filled with blanks; Trim in xEditUpdate reduces untouched fields to "",
        ' so saving without typing a code and a name is refused.
        Me.sCode.Text = Space(4)
        Me.sName.Text = Space(30)
        Me.sCode.Focus()
    End Sub
    ''' <summary>
    ''' Only arms the grid: nothing is read until the next grid click or Enter calls xDecideWhatToDo
    ''' with mFunction set to "Modify".
    ''' </summary>
    Private Sub miMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMod.Click

        Me.Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Me.Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Me.Grid1.Refresh()

        Me.Grid1.Focus()
        mGridActive = True
        mFunction = "Modify"

    End Sub
    Private Sub miDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDel.Click

        Me.Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Me.Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Me.Grid1.Refresh()

        Me.Grid1.Focus()
        mGridActive = True
        mFunction = "Delete"

    End Sub
    Private Sub miPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrint.Click

        ' The report path is mPath8 plus a fixed file name; the shared report settings are filled
        ' in before CRPrint is shown modally, and a missing file only gives a message.
        mReport = mPath8 & "CR_PCFBAN.rpt"

        If System.IO.File.Exists(mReport) = True Then
            mFilter = ""
            mSubRep = ""
            mChangeSeq = True
            mRepName = "Tabela de Bancos"
            Dim frmPrint As New CRPrint
            frmPrint.ShowDialog()
            frmPrint.Dispose()
            frmPrint = Nothing
        Else
            MsgBox("Mapa não definido", MsgBoxStyle.Information)
        End If

    End Sub
    Private Sub Grid1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid1.Click
        xDecideWhatToDo()
    End Sub
    Function xDecideWhatToDo()
        '============================
        ' Modifies or Deletes
        '============================
        If mGridActive = True Then
            ' A click on the header row leaves mTblRec and the highlight as they were.
            If Me.Grid1.Row < Me.Grid1.Rows.Fixed Then Exit Function
            ' Reads the record number that Get_Table_Items stored from sx_RecNo. mGridActive stays
            ' True here, so later clicks keep acting until Escape in the grid clears it.
            mTblRec = Me.Grid1.GetData(Me.Grid1.Row, Me.Grid1.Cols.Count - 1)
            Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Me.Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Me.Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow

            If mFunction = "Modify" Then

                Me.GroupBox1.Visible = True
                Me.Grid1.Height = 336

                ' The record is read with the table opened in "RW" mode and closed right after;
                ' mFunction stays "Modify", so the later save in xEditUpdate overwrites record
                ' mTblRec.
                DranovikX.XUSE(fPCFBAN, "RW")
                sx_Go(mTblRec)

                Me.sCode.Text = sx_GetString("B_CODE")
                Me.sName.Text = sx_GetString("B_NAME")
                If sx_GetString("B_ACCT_TP") = "9" Then
                    Me.sAcctTp.Checked = False
                Else
                    Me.sAcctTp.Checked = True
                End If
                Me.sConta.Text = sx_GetString("B_ACCOUNT")
                Me.sNIB.Text = sx_GetString("B_NIB")
                Me.sTel.Text = sx_GetString("B_TEL")
                Me.sFax.Text = sx_GetString("B_FAX")
                sx_Close()

                Me.sCode.Focus()
            End If

            If mFunction = "Delete" Then
                If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Elimina") = MsgBoxResult.Yes Then
                    DranovikX.XUSE(fPCFBAN, "RW")
                    sx_Go(mTblRec)
                    sx_Delete()
                    sx_Close()
                    ' Rebuilding the grid also clears mFunction, so further clicks do nothing
                    ' until M or E is pressed again.
                    Get_Table_Items()
                End If
            End If

        End If
    End Function
    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        Dim mKeyCode As Int16

        ' Asc gives the character code, which is compared with Keys values: Escape is 27 and Enter
        ' is 13 in both.
        mKeyCode = Asc(e.KeyChar)

        If mKeyCode = Keys.Escape Then
            mGridActive = False
            Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Me.Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Me.Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        ElseIf e.KeyChar = "/" Then
            ' The context menu always opens at the same point on the form, wherever the current
            ' row is.
            Me.TabContext.Show(Me, New Point(450, 200))
        ElseIf mKeyCode = Keys.Enter Then
            ' ENTER KEY IS PRESSED
            If mGridActive = True Then
                xDecideWhatToDo()
            End If
        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then
            ' ADD ENTRY
            mFunction = ""
            ' The letter branches repeat the matching context-menu handlers line for line, so a
            ' change to one belongs in both.
            Me.GroupBox1.Visible = True
            Me.Grid1.Height = 336

            Me.sCode.Text = Space(4)
            Me.sName.Text = Space(30)
            Me.sCode.Focus()
        ElseIf e.KeyChar = "M" Or e.KeyChar = "m" Then
            ' MODIFY ENTRY
            Me.Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Me.Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            Me.Grid1.Refresh()

            Me.Grid1.Focus()
            mGridActive = True
            mFunction = "Modify"
        ElseIf e.KeyChar = "E" Or e.KeyChar = "e" Then
            ' DELETE ENTRY
            Me.Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Me.Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            Me.Grid1.Refresh()

            Me.Grid1.Focus()
            mGridActive = True
            mFunction = "Delete"
        ElseIf e.KeyChar = "I" Or e.KeyChar = "i" Then

            mReport = mPath8 & "CR_PCFBAN.rpt"

            If System.IO.File.Exists(mReport) = True Then
                mFilter = ""
                mSubRep = ""
                mChangeSeq = True
                mRepName = "Tabela de Bancos"
                Dim frmPrint As New CRPrint
                frmPrint.ShowDialog()
                frmPrint.Dispose()
                frmPrint = Nothing
            Else
                MsgBox("Mapa não definido", MsgBoxStyle.Information)
            End If

        End If
    End Sub
    ''' <summary>
    ''' Saves the panel: mFunction "Modify" rewrites record mTblRec, and any other value appends a
    ''' new record. When a check fails, it returns with the panel still open and nothing written.
    ''' </summary>
    Function xEditUpdate()
        '============================
        ' New or edit entry
        '============================
        If Trim(Me.sCode.Text) = "" Or Trim(Me.sName.Text) = "" Then
            MsgBox("Código e nome têm de ser entrados", MsgBoxStyle.Exclamation)
            Me.sCode.Focus()
            Exit Function
        End If

        If mFunction = "Modify" Then
            DranovikX.XUSE(fPCFBAN, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFBAN1"))
            sx_Seek(Me.sCode.Text)
            ' A hit counts as a duplicate only when its trimmed code matches and it is a different
            ' record. For example, editing record 5 and keeping its own code finds record 5 itself
            ' and is allowed, while changing it to a code held by record 8 is refused.
            If Not sx_Eof() AndAlso Trim(sx_GetString("B_CODE")) = Trim(Me.sCode.Text) AndAlso sx_RecNo() <> mTblRec Then
                sx_Close()
                MsgBox("Essa entrada já existe", MsgBoxStyle.Exclamation)
                Exit Function
            End If
            ' The seek moved the record pointer, so it goes back to mTblRec before writing.
            sx_Go(mTblRec)
            sx_PutString("B_CODE", Me.sCode.Text)
            sx_PutString("B_NAME", Me.sName.Text)
            ' Checked is stored as "1" and unchecked as "9"; a record that held any other type
            ' value is written back as "1" when saved checked.
            If Me.sAcctTp.Checked = False Then
                sx_PutString("B_ACCT_TP", "9")
            Else
                sx_PutString("B_ACCT_TP", "1")
            End If
            sx_PutString("B_ACCOUNT", Me.sConta.Text)
            sx_PutString("B_NIB", Me.sNIB.Text)
            sx_PutString("B_TEL", Me.sTel.Text)
            sx_PutString("B_FAX", Me.sFax.Text)
            sx_Commit()
            sx_Close()

            Me.GroupBox1.Visible = False
            Me.Grid1.Height = 488
            Get_Table_Items()
            Me.Grid1.Focus()
        Else
            DranovikX.XUSE(fPCFBAN, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFBAN1"))
            ' The seek uses the PCFBAN1 tag on B_CODE. A hit on this same code (not on a longer one
            ' that only starts with it) is refused as a duplicate.
            sx_Seek(Me.sCode.Text)
            If Not sx_Eof() AndAlso Trim(sx_GetString("B_CODE")) = Trim(Me.sCode.Text) Then
                sx_Close()
                MsgBox("Essa entrada já existe", MsgBoxStyle.Exclamation)
            Else
                sx_AppendBlank()
                sx_PutString("B_CODE", Me.sCode.Text)
                sx_PutString("B_NAME", Me.sName.Text)
                If Me.sAcctTp.Checked = False Then
                    sx_PutString("B_ACCT_TP", "9")
                Else
                    sx_PutString("B_ACCT_TP", "1")
                End If
                sx_PutString("B_ACCOUNT", Me.sConta.Text)
                sx_PutString("B_NIB", Me.sNIB.Text)
                sx_PutString("B_TEL", Me.sTel.Text)
                sx_PutString("B_FAX", Me.sFax.Text)

                ' New records get "EUR" in B_MOEDA and B_MODO; the Modify branch leaves these two
                ' fields as they were.
                sx_PutString("B_MOEDA", "EUR")
                sx_PutString("B_MODO", "EUR")
                sx_Commit()
                sx_Close()

                Me.GroupBox1.Visible = False
                Me.Grid1.Height = 488
                Get_Table_Items()
                Me.Grid1.Focus()
            End If
        End If

    End Function

    Private Sub sCode_KeyDownEvent(ByVal sender As Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sCode.KeyDownEvent
        ' Escape in the code field abandons the edit: the panel is hidden and the grid rebuilt,
        ' which also clears mFunction.
        If e.keyCode = Keys.Escape Then
            Me.GroupBox1.Visible = False
            Me.Grid1.Height = 488
            Get_Table_Items()
            Me.Grid1.Focus()
        End If
    End Sub
    Private Sub sFax_KeyDownEvent(ByVal sender As Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sFax.KeyDownEvent
        ' Tab or Enter in sFax, the last field, is what triggers the save.
        If e.keyCode = Keys.Tab Or e.keyCode = Keys.Enter Then
            xEditUpdate()
        ElseIf e.keyCode = Keys.Escape Then
            Me.GroupBox1.Visible = False
            Me.Grid1.Height = 488
            Get_Table_Items()
            Me.Grid1.Focus()
        End If
    End Sub

End Class
