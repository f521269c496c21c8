' Shows the records of the table opened from Dranovik1.fPCFENC as a paged, read-only grid, one
' screen at a time, using the Apollo sx_* calls. Load sets up the grid and sidebar and resets the
' shared paging state. Grid1_SizeChanged works out how many rows fit and calls Show_Data.
' Show_Data redraws from the record number kept in Dranovik1.mPointer. Page_Up, Page_Down and the
' scrollbar handlers move that pointer and then call Show_Data, and all of them honour the same
' sort choice (mSeq) and status filter (mEncFiltro).
Imports Infragistics.Win.UltraWinStatusBar
Imports C1.Win.C1FlexGrid
Imports Apollo.ApolloAPI
Partial Public Class PCFF80_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing is read from the tables here. The handler prepares the form and resets mPointer,
    ''' mSeq and mEncFiltro so that the next Show_Data starts a new listing. mLoaded is set only at
    ''' the end, so SizeChanged events raised while the form is being maximized do nothing.
    ''' </summary>
    Private Sub PCFF80_Lista_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Dranovik1.mModulo = "PCFF80"
        xSetTooltips()
        Dranovik2.xProfileUpd()

        ' Leaves only the fixed header row. Show_Data clears the grid back to this state before
        ' each redraw.
        Grid1.Rows.Count = 1
        Grid1.Rows.MinSize = 21

        StatusBar1.Panels("Version").Text = Dranovik1.mVersion
        StatusBar1.Panels("Licence").Text = "Licenciado a: " + Trim(Dranovik1.mCompany)
        StatusBar1.Panels("Copyright").Text = Dranovik1.mCopyright

        Grid1.AllowEditing = False
        Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Horizontal
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False

        Grid1.ContextMenu = ContextF80
        Grid1.ExtendLastCol = True

        Dranovik2.xDefineAcessos()

        eBar.Width = 188
        ' The group is selected by index before any group is removed below, so index 6 refers to
        ' the full group list.
        eBar.Groups(6).Select()

        ' An access flag equal to "AD" removes the matching sidebar group. mTab4 and mTab8 each
        ' remove two groups, and no mTab5 flag is checked.
        If Dranovik1.mTab1 = "AD" Then
            eBar.Groups.Remove(Group1)
        End If


        If Dranovik1.mTab2 = "AD" Then
            eBar.Groups.Remove(Group2)
        End If

        If Dranovik1.mTab3 = "AD" Then
            eBar.Groups.Remove(Group3)
        End If

        If Dranovik1.mTab4 = "AD" Then
            eBar.Groups.Remove(Group4)
            eBar.Groups.Remove(Group5)
        End If

        If Dranovik1.mTab6 = "AD" Then
            eBar.Groups.Remove(Group6)
        End If

        If Dranovik1.mTab7 = "AD" Then
            eBar.Groups.Remove(Group7)
        End If

        If Dranovik1.mTab8 = "AD" Then
            eBar.Groups.Remove(Group8)
            eBar.Groups.Remove(Group9)
        End If

        ' A pointer of 0 means there is no position yet, so Show_Data works out a starting record
        ' from mSeq instead of returning to a saved one.
        Dranovik1.mPointer = 0.0#
        Dranovik1.mSeq = 1
        Dranovik1.mEncFiltro = "All"

        Me.MaximizeBox = True
        Me.WindowState = FormWindowState.Maximized
        StatusBar1.BringToFront()
        NicePanel1.Visible = False
        Refresh()

        mLoaded = True

    End Sub

    Private Sub Grid1_SizeChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Grid1.SizeChanged

        If mLoaded = True Then

            If Grid1.Rows.Count > 1 Then
                ' Divides the grid height by the row pitch, which is the row height plus 0.2, and
                ' subtracts the header row. For example, height 500 with rows of 21 gives CInt(500
                ' / 21.2) = CInt(23.58) = 24, so NumRows = 23. The leftover, 500 - 23 * 21.2 =
                ' 12.4, becomes the header height so the rows fill the grid.
                Dranovik1.NumRows = CInt((Grid1.Height / (Grid1.Rows(1).HeightDisplay + 0.2))) - 1
                Dim mResto As Object = Grid1.Height - (Dranovik1.NumRows * (Grid1.Rows(1).HeightDisplay + 0.2))
                Grid1.Rows(0).HeightDisplay = mResto
            Else
                ' With no data rows there is no row height to measure, so mGridFactor is used as
                ' the row pitch.
                Dranovik1.NumRows = CInt((Grid1.Height / Dranovik1.mGridFactor))
            End If

            Show_Data()

        End If

    End Sub

    ''' <summary>
    ''' Opens the order table read/write, because the display loop writes E_NAME back, and opens the
    ''' supplier table shared. mSeq chooses the order: 1 is PCFENC2, 2 is PCFENC1, 3 is PCFENC3.
    ''' mQuery keeps just the status letter ("" for All), which is compared directly with E_STATUS
    ''' below.
    ''' </summary>
    Private Sub Show_Data()


        Dim mENC As Object = DranovikX.XUSE(Dranovik1.fPCFENC, "RW")

        Select Case Dranovik1.mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFENC2"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFENC1"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFENC3"))
        End Select

        ' Opening the supplier table makes it the current area. The next line therefore sets the
        ' supplier order, and sx_Select(mENC) then switches back before the filter is applied.
        Dim mFOR As Object = DranovikX.XUSE(Dranovik1.fPCFFOR, "SHARE")

        sx_SetOrder(sx_TagArea("PCFFOR1"))

        sx_Select(mENC)

        Dim mQuery As Object
        If Dranovik1.mEncFiltro = "All" Then
            mQuery = ""
            sx_Query("")
        ElseIf Dranovik1.mEncFiltro = "Pend" Then
            Dim mFiltro As Object = "E_STATUS = 'A'"
            mQuery = "A"
            sx_Query(mFiltro)
        ElseIf Dranovik1.mEncFiltro = "Closed" Then
            Dim mFiltro As Object = "E_STATUS = 'C'"
            mQuery = "C"
            sx_Query(mFiltro)
        End If

        ' TotRec is the filtered record count, which VScroll1_Scroll uses to turn a thumb position
        ' into a record offset.
        Dranovik1.TotRec = sx_RecCount()

        Grid1.Rows.Count = 1

        Dim x As Integer
        Dim mFornec, mNome, mMoeda, mCambio, mTotal As Object
        If Dranovik1.TotRec > 0 Then
            ' This is the first draw. For mSeq 1 the start is the bottom of the order, stepped
            ' back NumRows - 6 records. With NumRows 23 it steps back 17, so the last 18 records
            ' are shown followed by 5 empty rows.
            If Dranovik1.mPointer = 0.0# Then
                If Dranovik1.mSeq = 1 Then
                    If Dranovik1.mEncFiltro = "All" Then
                        sx_SetOrder(sx_TagArea("PCFENC2"))
                        sx_GoBottom()
                        sx_GoBottom()
                        For x = 1 To Dranovik1.NumRows - 6
                            sx_Skip(-1)
                        Next
                        Dranovik1.mPointer = sx_RecNo()
                    Else
                        ' With a filter active, the loop walks back from the bottom to the last
                        ' record whose E_STATUS equals mQuery, then steps back the same NumRows -
                        ' 6 records.
                        sx_SetOrder(sx_TagArea("PCFENC2"))
                        sx_GoBottom()
                        Do While Not sx_Bof()
                            If sx_GetString("E_STATUS") = mQuery Then
                                For x = 1 To Dranovik1.NumRows - 6
                                    sx_Skip(-1)
                                Next
                                Dranovik1.mPointer = sx_RecNo()
                                Exit Do
                            End If
                            sx_Skip(-1)
                        Loop
                    End If
                    VScroll1.Value = VScroll1.Maximum
                ElseIf Dranovik1.mSeq = 2 Then
                    If Dranovik1.mEncFiltro = "All" Then
                        sx_SetOrder(sx_TagArea("PCFENC1"))
                        sx_GoBottom()
                        Do While Not sx_Bof()
                            ' Under "All", mQuery is empty, so the first record tested matches and
                            ' this works like the mSeq 1 case on the PCFENC1 order.
                            If mQuery = "" Or sx_GetString("E_STATUS") = mQuery Then
                                For x = 1 To Dranovik1.NumRows - 6
                                    sx_Skip(-1)
                                Next
                                Dranovik1.mPointer = sx_RecNo()
                                Exit Do
                            End If
                            sx_Skip(-1)
                        Loop
                    Else
                        sx_SetOrder(sx_TagArea("PCFENC1"))
                        sx_GoBottom()
                        Do While Not sx_Bof()
                            If sx_GetString("E_STATUS") = mQuery Then
                                For x = 1 To Dranovik1.NumRows - 6
                                    sx_Skip(-1)
                                Next
                                Dranovik1.mPointer = sx_RecNo()
                                Exit Do
                            End If
                            sx_Skip(-1)
                        Loop
                    End If
                    VScroll1.Value = VScroll1.Minimum
                ElseIf Dranovik1.mSeq = 3 Then
                    ' mSeq 3 starts at the top of the PCFENC3 order instead of near the bottom.
                    If Dranovik1.mEncFiltro = "All" Then
                        sx_SetOrder(sx_TagArea("PCFENC3"))
                        sx_GoTop()
                        Dranovik1.mPointer = sx_RecNo()
                    Else
                        sx_SetOrder(sx_TagArea("PCFENC3"))
                        ' The status filter is active, so the top is the first order with that status.
                        sx_GoTop()
                        Dranovik1.mPointer = sx_RecNo()
                        sx_SetOrder(sx_TagArea("PCFENC3"))
                    End If
                    VScroll1.Value = VScroll1.Minimum

                End If
            Else
                ' Later draws return to the saved record, so paging and scrolling only need to
                ' change mPointer.
                sx_Go(Dranovik1.mPointer)
            End If

            x = 1

            ' Fills at most NumRows rows, or stops earlier at end of file. x also serves as the
            ' grid row index, because row 0 is the header.
            Do While sx_Eof() = 0 And x <= Dranovik1.NumRows

                mFornec = sx_GetString("E_SUPPLIER")
                mNome = sx_GetString("E_NAME")

                mMoeda = sx_GetString("E_MOEDA")
                mCambio = sx_GetDouble("E_CAMBIO")
                mTotal = sx_GetDouble("E_TOTAL")
                ' The displayed total is E_TOTAL divided by E_CAMBIO. For example, 1000 with a
                ' rate of 1.25 shows 800, while the raw E_TOTAL still appears in a later column.
                mTotal = mTotal / mCambio

                ' Looks up the supplier code on the PCFFOR1 order. When the seek finds a record,
                ' its F_NAME replaces the name taken from the order.
                sx_Select(mFOR)
                sx_Seek(mFornec)
                If sx_Eof() = 0 Then
                    mNome = sx_GetString("F_NAME")
                End If

                sx_Select(mENC)

                ' The name in use is written back into the order record under a record lock and
                ' committed. This write is why the order table is opened "RW" at the top of
                ' Show_Data.
                sx_Rlock(sx_RecNo())
                sx_PutString("E_NAME", mNome)
                sx_Commit()

                Dim mCab As String

                ' Builds one tab-separated row. The leading tab fills column 0, and the fields
                ' follow in grid column order, ending with the record number of the row.
                mCab = vbTab
                mCab = mCab & mFornec & vbTab
                mCab = mCab & Dranovik4.xx_GetDateString("E_DATE") & vbTab

                mCab = mCab + sx_GetString("E_NUMBER") + vbTab
                mCab = mCab & mNome & vbTab

                mCab = mCab + sx_GetString("E_STATUS") + vbTab

                mCab = mCab + sx_GetString("E_OPER") + vbTab

                mCab = mCab & mTotal & vbTab

                mCab = mCab & Dranovik4.xx_GetDateString("E_PREVISTA") & vbTab

                mCab = mCab & mMoeda & vbTab

                ' The rate column is a single space for EUR. Any other currency shows the rate
                ' with five decimals, for example 1.25 becomes 1.25000.
                If mMoeda = "EUR" Then
                    mCab = mCab + Space(1) + vbTab
                Else
                    mCab = mCab + Format(mCambio, "###,##0.00000") + vbTab
                End If

                mCab = mCab + CStr(sx_GetDouble("E_TOTAL")) + vbTab

                mCab = mCab + sx_GetString("E_OBS_1") + vbTab

                mCab = mCab + CStr(sx_RecNo())

                Grid1.AddItem(mCab)
                Grid1.Rows(x).HeightDisplay = Dranovik1.mRowHeight
                sx_Skip(1)
                x = x + 1
            Loop
        End If

        ' Closes both tables opened here. Every caller closes its own area before calling, because
        ' Show_Data opens the tables again itself.
        sx_CloseAll()
        Grid1.Focus()

    End Sub

    ''' <summary>
    ''' Applies the same order and filter as Show_Data, goes to the saved record and skips NumRows
    ''' forward, which lands on the record just after the last one shown. At end of file mPointer
    ''' stays unchanged and a message in the user's language is shown.
    ''' </summary>
    Private Sub Page_Down()

        Dim mENC As Object = DranovikX.XUSE(Dranovik1.fPCFENC, "SHARE")

        Dim mQuery As Object

        Select Case Dranovik1.mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFENC2"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFENC1"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFENC3"))
        End Select

        If Dranovik1.mEncFiltro = "All" Then
            mQuery = ""
        ElseIf Dranovik1.mEncFiltro = "Pend" Then
            ' Unlike Show_Data, mQuery here holds the whole filter expression rather than the bare
            ' status letter.
            mQuery = "E_STATUS = 'A'"
        ElseIf Dranovik1.mEncFiltro = "Closed" Then
            mQuery = "E_STATUS = 'C'"
        End If
        sx_Query(mQuery)

        sx_Go(Dranovik1.mPointer)
        Dim x, y As Object
        For y = 1 To Dranovik1.NumRows
            sx_Skip(1)
        Next

        If Not sx_Eof() Then
            Dranovik1.mPointer = sx_RecNo()
            sx_Close()
            Show_Data()
        Else
            sx_Close()
            MsgBox(Dranovik1.xLang("Fim do ficheiro", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "Dranovik 2000")
        End If

    End Sub

    ''' <summary>
    ''' Mirrors Page_Down but skips back NumRows records from the saved position.
    ''' </summary>
    Private Sub Page_Up()


        Dim mENC As Object = DranovikX.XUSE(Dranovik1.fPCFENC, "SHARE")

        Dim mQuery As Object

        Select Case Dranovik1.mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFENC2"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFENC1"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFENC3"))
        End Select

        If Dranovik1.mEncFiltro = "All" Then
            mQuery = ""
        ElseIf Dranovik1.mEncFiltro = "Pend" Then
            mQuery = "E_STATUS = 'A'"
        ElseIf Dranovik1.mEncFiltro = "Closed" Then
            mQuery = "E_STATUS = 'C'"
        End If
        sx_Query(mQuery)

        sx_Go(Dranovik1.mPointer)
        Dim x, y As Object
        For y = 1 To Dranovik1.NumRows
            sx_Skip(-1)
        Next

        If Not sx_Bof() Then
            Dranovik1.mPointer = sx_RecNo()
            sx_Close()
            Show_Data()
        Else
            ' When the backward skip reaches the start, the record the cursor stopped on is
            ' compared with mPointer. If they differ, there were fewer than NumRows earlier
            ' records, so the view moves to the top of the order. If they match, the view is
            ' already at the top and only the message is shown.
            If Dranovik1.mPointer <> sx_RecNo() Then
                sx_GoTop()
                Dranovik1.mPointer = sx_RecNo()
                sx_Close()
                Show_Data()
            Else
                sx_Close()
                MsgBox(Dranovik1.xLang("Inicio do ficheiro", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "Dranovik 2000")
            End If
        End If

    End Sub

    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        ' Redraws once more when the mouse button is released on the scrollbar.
        Show_Data()
    End Sub

    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll

        ' Turns the thumb value into a number of records to skip from the top of the filtered
        ' order. For example, NewValue 45 with TotRec 910 gives Int(45 * 910 / 91) - 1 = 449.
        Dim mInt As Object = (Int(((e.NewValue * Dranovik1.TotRec) / 91))) - 1

        Dim mENC As Object = DranovikX.XUSE(Dranovik1.fPCFENC, "SHARE")

        Dim mText As Object

        Select Case Dranovik1.mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFENC2"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFENC1"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFENC3"))
        End Select

        If Dranovik1.mEncFiltro = "All" Then
            sx_Query("")
        ElseIf Dranovik1.mEncFiltro = "Pend" Then
            sx_Query("E_STATUS = 'A'")
        ElseIf Dranovik1.mEncFiltro = "Closed" Then
            sx_Query("E_STATUS = 'C'")
        End If

        sx_GoTop()
        sx_Skip(mInt)
        Dranovik1.mPointer = sx_RecNo()

        ' The tooltip shows a field of the record reached, chosen by mSeq: the date for 1, the
        ' number for 2 and the supplier for 3.
        Select Case Dranovik1.mSeq
            Case 1
                mText = Dranovik4.xx_GetDateString("E_DATE")
            Case 2
                mText = sx_GetString("E_NUMBER")
            Case 3
                mText = sx_GetString("E_SUPPLIER")
        End Select
        ToolTip1.SetToolTip(VScroll1, mText)

        sx_Close()
        ' The grid is redrawn on every Scroll event, not only when the thumb is released.
        Show_Data()

    End Sub

    ''' <summary>
    ''' PageUp and PageDown page through the table. Up and Down wrap within the visible rows. Alt+F,
    ''' Alt+C and Alt+P open another list form modally and dispose this form when it closes, while
    ''' Alt+E only swallows the key.
    ''' </summary>
    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown

        If e.KeyCode = Keys.PageUp Then
            Page_Up()
            Exit Sub
        ElseIf e.KeyCode = Keys.PageDown Then
            Page_Down()
            Exit Sub
        ElseIf e.KeyCode = Keys.Up Then
            ' Up on the top visible row jumps to the bottom row, and Down on the bottom row jumps
            ' to the top visible row. Other arrow presses fall through to the grid.
            If Grid1.Row = Grid1.TopRow Then
                Grid1.Row = Grid1.BottomRow
                Exit Sub
            End If
        ElseIf e.KeyCode = Keys.Down Then
            If Grid1.Row = Grid1.BottomRow Then
                Grid1.Row = Grid1.TopRow
                Exit Sub
            End If
        ElseIf e.Alt And e.KeyCode = Keys.F Then
            Dim form As New PCF280_Lista
            form.ShowDialog()
            Me.Dispose()
            Exit Sub
        ElseIf e.Alt And e.KeyCode = Keys.E Then
            Exit Sub
        ElseIf e.Alt And e.KeyCode = Keys.C Then
            Dim form As New PCF770_Lista
            form.ShowDialog()
            Me.Dispose()
            Exit Sub
        ElseIf e.Alt And e.KeyCode = Keys.P Then
            Dim form As New PCF780_Lista
            form.ShowDialog()
            Me.Dispose()
            Exit Sub
        End If

    End Sub
    Private Sub miExit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Hands closing of the application to Dranovik1.Exit_Query.
        Dranovik1.Exit_Query()
    End Sub

End Class
