' Lists records from the fPCFENT table in Grid1, one screen at a time, using the Apollo sx_ calls
' to choose the sort order, filter and position. Form load sets up the grid and navigation bar and
' sets mLoaded only at the end, so the SizeChanged handler does nothing until setup is done. Once
' loaded, that handler works out NumRows and calls Show_Data. Show_Data applies the sort tag
' chosen by mSeq and the type filter in mForFiltro, moves to mPointer or picks a start when it is
' 0, and fills up to NumRows rows. Page_Up, Page_Down and the scroll bar only move mPointer and
' then call Show_Data, so mPointer, mSeq, mForFiltro, NumRows and TotRec are the state they share.
Imports Apollo.ApolloAPI

Partial Public Class PCF280_Lista
    Inherits System.Windows.Forms.Form
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    Private Sub PCF280_Lista_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mModulo = "PCF280"
       
        'tooltips
        xSetTooltips()

        'load last user profile
        xProfileUpd()
#Disable Warning BC42016 ' Conversion from 'Object' to 'String' may be inferred.
        StatusBar1.Panels("Version").Text = mVersion
        StatusBar1.Panels("Licence").Text = "Licenciado a: " & Trim(mCompany)
        StatusBar1.Panels("Copyright").Text = mCopyright

	    'initialize grid
        Grid1.Rows.Count = 1
        Grid1.Rows.MinSize = 21
        Grid1.AllowEditing = False
        Grid1.AllowSorting = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Horizontal
        Grid1.FocusRect = 0
        Grid1.HighLight = 0 'C1.Win.C1FlexGrid.HighLightEnum.Never
	    Grid1.ShowCursor = False
	    Grid1.ExtendLastCol = true
        
        'def acessos
        xDefineAcessos()
     
        eBar.Width = 188

        ' The group is selected by index before any groups are removed, while every group is still
        ' present.
        eBar.Groups.Item(5).Select()

        'navigation bar
        'if tabs are not active remove them
        If mTab1 = "AD" Then
            ' A tab flagged "AD" takes its group out of the bar; tabs 4 and 8 each remove two
            ' groups.
            eBar.Groups.Remove(Group1)
        End If

        If mTab2 = "AD" Then
            eBar.Groups.Remove(Group2)
        End If

        If mTab3 = "AD" Then
            eBar.Groups.Remove(Group3)
        End If

        If mTab4 = "AD" Then
            eBar.Groups.Remove(Group4)
            eBar.Groups.Remove(Group5)
        End If

        If mTab6 = "AD" Then
            eBar.Groups.Remove(Group6)
        End If

        If mTab7 = "AD" Then
            eBar.Groups.Remove(Group7)
        End If

        If mTab8 = "AD" Then
            eBar.Groups.Remove(Group8)
            eBar.Groups.Remove(Group9)
        End If
        ' mPointer 0 tells Show_Data to choose its own starting record, mSeq 1 selects date order,
        ' and "All" means no type filter.
        mPointer = 0
        mSeq = 1
        mForFiltro = "All"
        Me.MaximizeBox = True
        Me.WindowState = FormWindowState.Maximized
        StatusBar1.BringToFront()
        Me.Refresh()
        ' Set last so that resize events raised during setup, such as the maximize above, do not
        ' reach Show_Data.
        mLoaded = True
    End Sub

    Private Sub Grid1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.SizeChanged
        If mLoaded = True Then
            If Grid1.Rows.Count > 1 Then
                ' For example, a 430 pixel grid with 21 pixel rows gives CInt(430 / 21.2) - 1 = 19
                ' rows, and the header row gets the remaining 430 - 19 * 21.2 = 27.2 pixels.
                NumRows = CInt(Grid1.Height / (Grid1.Rows(1).HeightDisplay + 0.2)) - 1
                Dim mResto = ((Grid1.Height - (NumRows * (Grid1.Rows(1).HeightDisplay + 0.2))))
                Grid1.Rows(0).HeightDisplay = mResto
            Else
                ' With only the header row there is no data row to measure, so mGridFactor is used
                ' as the row height.
                NumRows = CInt(Grid1.Height / mGridFactor)
            End If
            Call Show_Data()
        End If
	End Sub

    Private Sub Show_Data()
        Dim iCount As Integer
        Dim iStr As String
        Dim mKey As Object
        Dim mName As Object
        Dim iTag As Short

        'select area
#Disable Warning BC42016 ' Conversion from 'Object' to 'Short' may be inferred.
        ' Opened read-write because the fill loop below may write a looked-up name back into the
        ' record.
        Dim tArea = XUSE(fPCFENT, "RW")
        'set tag
        Select Case mSeq
            Case 1 ' sort by date
                iTag = sx_TagArea("PCFENT3")
                sx_SetOrder((iTag))
            Case 2 'sort by number
                iTag = sx_TagArea("PCFENT6")
                sx_SetOrder((iTag))
            Case 3 'sort by client
                iTag = sx_TagArea("PCFENT2")
                sx_SetOrder((iTag))
        End Select
        ' The second table is ordered by PCFFOR1 so that sx_Seek on the client key can find a
        ' missing name.
        Dim tCli = XUSE(fPCFFOR, "SHARE")
       
        'tag
        Dim fTag As Short = sx_TagArea("PCFFOR1")
        sx_SetOrder((fTag))
        ' Returns to the entry table so the query, count and navigation below act on it.
        sx_Select(tArea)
        Dim iVal
        'filter
        If mForFiltro = "All" Then
            ' iVal keeps the bare type letter, which the backward scan compares against and the
            ' sx_Seek calls look up.
            iVal = ""
            sx_Query("")
        ElseIf mForFiltro = "Inv" Then
            iStr = "F_TYPE = 'F'"
            iVal = "F"
            sx_Query(iStr)
        ElseIf mForFiltro = "GR" Then
            iStr = "F_TYPE = 'G'"
            iVal = "G"
            sx_Query(iStr)
        ElseIf mForFiltro = "NC" Then
            iStr = "F_TYPE = 'C'"
            iVal = "C"
            sx_Query(iStr)
        ElseIf mForFiltro = "ND" Then
            iStr = "F_TYPE = 'D'"
            iVal = "D"
            sx_Query(iStr)
        End If
        ' TotRec is the filtered count, which the scroll handler later uses to turn a thumb
        ' position into a record offset.
        TotRec = sx_RecCount()
        ' Clears the grid down to the header before refilling.
        Grid1.Rows.Count = 1
        If TotRec > 0 Then
            If mPointer = 0 Then
                If mSeq = 1 Then
                    If mForFiltro = "All" Then
                        iTag = sx_TagArea("PCFENT3")
                        sx_SetOrder((iTag))
                        ' Starts from the newest record and steps back NumRows - 6 records; with
                        ' 19 rows that is 13 steps, so the last 14 records are shown.
                        sx_GoBottom()
                        For iCount = 1 To NumRows - 6
                            sx_Skip(-1)
                        Next
                        mPointer = sx_RecNo()
                    Else
                        iTag = sx_TagArea("PCFENT3")
                        sx_SetOrder((iTag))
                        sx_GoBottom()
                        ' Under a filter, it walks back from the end to the last record of the
                        ' wanted type and then steps back the same amount.
                        Do While sx_Bof() <> True
                            If sx_GetString("F_TYPE") = iVal Then
                                For iCount = 1 To NumRows - 6
                                    sx_Skip(-1)
                                Next
                                mPointer = sx_RecNo()
                                Exit Do
                            Else
                                sx_Skip(-1)
                            End If
                        Loop
                    End If
                    ' The thumb is placed to match where the list starts: at the end for date
                    ' order, at the top for the other orders.
                    VScroll1.Value = VScroll1.Maximum
                ElseIf mSeq = 2 Then
                    If mForFiltro = "All" Then
                        sx_GoTop()
                        mPointer = sx_RecNo()
                    Else
                        ' PCFENTD is used only to seek the first record of the filtered type,
                        ' after which the number order is restored for display.
                        iTag = sx_TagArea("PCFENTD")
                        sx_SetOrder((iTag))
                        sx_Seek(iVal)
                        mPointer = sx_RecNo()
                        iTag = sx_TagArea("PCFENT6")
                        sx_SetOrder((iTag))
                    End If
                    VScroll1.Value = VScroll1.Minimum
                ElseIf mSeq = 3 Then
                    If mForFiltro = "All" Then
                        sx_GoTop()
                        mPointer = sx_RecNo()
                    Else
                        iTag = sx_TagArea("PCFENTC")
                        sx_SetOrder((iTag))
                        sx_Seek(iVal)
                        mPointer = sx_RecNo()
                        iTag = sx_TagArea("PCFENT2")
                        sx_SetOrder((iTag))
                    End If
                    VScroll1.Value = VScroll1.Minimum
                End If
            Else
                ' When a position is remembered, display resumes from that record.
                sx_Go(mPointer)
            End If
        
            iCount = 1
            ' Stops after NumRows rows or at end of file, whichever comes first.
            Do While sx_Eof() = False And iCount <= NumRows
                mKey = sx_GetString("F_CLIENT")
                mName = sx_GetString("F_NAME")
                ' When the record has no name, it is looked up by client key and then stored in
                ' the record under a lock, so later displays need no lookup. If the client is not
                ' found, the blank name is what gets written.
                If Trim(mName) = "" Then
                    sx_Select(tCli)
#Disable Warning BC42016 ' Conversion from 'Object' to 'String' may be inferred.
                    sx_Seek(mKey)
                    If sx_Eof() = False Then
                        mName = sx_GetString("F_NAME")
                    End If
                    sx_Select(tArea)
                    sx_Rlock(sx_RecNo())
                    sx_PutString("F_NAME", mName)
                    sx_Commit()
                End If

                ' The leading tab leaves column 0 empty, so the data starts in column 1.
                iStr = vbTab
                iStr = iStr & sx_GetString("F_CONTA") & vbTab
                iStr = iStr & sx_GetString("F_TYPE") & vbTab
                iStr = iStr & mKey & vbTab
                iStr = iStr & xx_GetDateString("F_INV_DT") & vbTab
                iStr = iStr & sx_GetString("F_NUMBER") & vbTab
                iStr = iStr & mName & vbTab
                iStr = iStr & Format(sx_GetDouble("F_TOTLIQ"), "###,###,##0.00") & vbTab
                iStr = iStr & sx_GetString("F_MOEDA") & vbTab
                iStr = iStr & Format(sx_GetDouble("F_CAMBIO"), "#,##0.00000") & vbTab
                ' Net total divided by the exchange rate.
                iStr = iStr & Format((sx_GetDouble("F_TOTLIQ") / sx_GetDouble("F_CAMBIO")), "###,###,##0.00") & vbTab
                iStr = iStr & sx_GetString("F_STOCK_TP") & vbTab
                iStr = iStr & sx_GetString("F_CLASS") & vbTab
                iStr = iStr & sx_GetString("F_GUIA") & vbTab
                iStr = iStr & Space(1) & vbTab 'f_user
                ' The record number is kept in the last column, which ties each grid row back to
                ' its record.
                iStr = iStr & sx_RecNo()
                Grid1.AddItem(iStr)
                Grid1.Rows(iCount).HeightDisplay = mRowHeight

                sx_Skip(1)
                iCount = iCount + 1
            Loop
        End If
        ' Both tables are closed here, so callers close their own work area before calling
        ' Show_Data.
        sx_CloseAll()
        Grid1.Focus()
    End Sub

    Private Sub Page_Down()
        Dim iTag As Short
        Dim iStr As String
        Dim iCount As Object

        Me.Cursor = Cursors.WaitCursor

        '2.5.0
        'select area
        Dim tArea = XUSE(fPCFENT, "SHARE")

        'tag
        Select Case mSeq
            Case 1 ' sort by date
                iTag = sx_TagArea("PCFENT3")
                sx_SetOrder((iTag))
            Case 2 'sort by number
                iTag = sx_TagArea("PCFENT6")
                sx_SetOrder((iTag))
            Case 3 'sort by client
                iTag = sx_TagArea("PCFENT2")
                sx_SetOrder((iTag))
        End Select

        'filter
        If mForFiltro = "All" Then
            iStr = ""
        ElseIf mForFiltro = "Inv" Then
            ' The filter has to keep the same records Show_Data shows, so that the counted skips
            ' below land on the same list.
            iStr = "F_TYPE $ 'F'"
        ElseIf mForFiltro = "GR" Then
            iStr = "F_TYPE $ 'G'"
        ElseIf mForFiltro = "NC" Then
            iStr = "F_TYPE $ 'C'"
        ElseIf mForFiltro = "ND" Then
            iStr = "F_TYPE $ 'D'"
        End If

        sx_Query(iStr)
        ' Moves a full screen forward from the current first record; if that reaches end of file,
        ' mPointer stays as it is.
        sx_Go(mPointer)
        For iCount = 1 To NumRows
            sx_Skip(1)
        Next iCount
        If sx_Eof() <> True Then
#Disable Warning BC42016 ' Conversion from 'Object' to 'Short' may be inferred.
            ' The record one screen further on becomes the new first row.
            mPointer = sx_RecNo()
            sx_Close()
            Me.Cursor = Cursors.Default
            Call Show_Data()
        Else
            sx_Close()
            Me.Cursor = Cursors.Default
            ' Shows the end-of-file message in the language chosen by xLang.
            MsgBox(xLang("Fim do ficheiro", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "Lasernet 2000")
        End If
    End Sub

    Private Sub Page_Up()
        Dim iTag As Short
        Dim iStr As String
        Dim iCount As Object

        Me.Cursor = Cursors.WaitCursor

        '2.5.0
       
        'select area
#Disable Warning BC42016 ' Conversion from 'Object' to 'Short' may be inferred.
        Dim tArea = XUSE(fPCFENT, "SHARE")

        'tag
        Select Case mSeq
            Case 1 ' sort by date
                iTag = sx_TagArea("PCFENT3")
                sx_SetOrder((iTag))
            Case 2 'sort by number
                iTag = sx_TagArea("PCFENT6")
                sx_SetOrder((iTag))
            Case 3 'sort by client
                iTag = sx_TagArea("PCFENT2")
                sx_SetOrder((iTag))
        End Select

        'filter
        If mForFiltro = "All" Then
            iStr = ""
        ElseIf mForFiltro = "Inv" Then
            iStr = "F_TYPE $ 'F'"
        ElseIf mForFiltro = "GR" Then
            iStr = "F_TYPE $ 'G'"
        ElseIf mForFiltro = "NC" Then
            iStr = "F_TYPE $ 'C'"
        ElseIf mForFiltro = "ND" Then
            iStr = "F_TYPE $ 'D'"
        End If

        sx_Query(iStr)
        ' Moves a full screen back from the current first record.
        sx_Go(mPointer)
        For iCount = 1 To NumRows
            sx_Skip(-1)
        Next iCount
        If sx_Bof() <> True Then
#Disable Warning BC42016 ' Conversion from 'Object' to 'Short' may be inferred.
            mPointer = sx_RecNo()
            sx_Close()
            Call Show_Data()
            Me.Cursor = Cursors.Default
        Else
            ' Hitting the start after moving part of a screen shows the first page. A message
            ' appears only when the pointer is still on the record it started from.
            If mPointer <> sx_RecNo() Then
                sx_GoTop()
#Disable Warning BC42016 ' Conversion from 'Object' to 'Short' may be inferred.
                mPointer = sx_RecNo()
                sx_Close()
                Call Show_Data()
            Else
                sx_Close()
                MsgBox(xLang("Inicio do ficheiro", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "Lasernet 2000")
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        ' Redisplays when the mouse is released on the scroll bar.
        Call Show_Data()
    End Sub

    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll

        ' The thumb value is scaled by the filtered record count; for example, value 45 with 1000
        ' records gives Int(45000 / 91) - 1 = 493 records skipped from the top, and value 0 gives
        ' -1.
        Dim iVal = (Int(e.NewValue * TotRec / 91)) - 1
        Dim iTag As Short
        Dim tArea = XUSE(fPCFENT, "SHARE")
        'set tag
        Dim mKey
        Select Case mSeq
            Case 1 ' sort by date
                iTag = sx_TagArea("PCFENT3")
                sx_SetOrder((iTag))
            Case 2 'sort by number
                iTag = sx_TagArea("PCFENT6")
                sx_SetOrder((iTag))
            Case 3 'sort by client
                iTag = sx_TagArea("PCFENT2")
                sx_SetOrder((iTag))
        End Select
        'filter
        Dim iStr As String = ""
        If mForFiltro = "Inv" Then
            iStr = "F_TYPE $ 'F'"
        ElseIf mForFiltro = "GR" Then
            iStr = "F_TYPE $ 'G'"
        ElseIf mForFiltro = "NC" Then
            iStr = "F_TYPE $ 'C'"
        ElseIf mForFiltro = "ND" Then
            iStr = "F_TYPE $ 'D'"
        End If
        sx_Query(iStr)
        sx_GoTop()
        sx_Skip(iVal)
        mPointer = sx_RecNo()
        Select Case mSeq
            Case 1 ' sort by date
                mKey = xx_GetDateString("F_INV_DT")
            Case 2 'sort by number
                mKey = sx_GetString("F_NUMBER")
            Case 3 'sort by client
                mKey = sx_GetString("F_CLIENT")
        End Select
        ' The tooltip shows the sort key of the target record, namely date, number or client,
        ' depending on mSeq.
        ToolTip1.SetToolTip(VScroll1, mKey)
        sx_Close()
        ' Redraws the grid starting from the record reached by the skip.
        Call Show_Data()
    End Sub

    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown
        If e.KeyCode = Keys.PageUp Then
            Call Page_Up()
        ElseIf e.KeyCode = Keys.PageDown Then
            Call Page_Down()
        ElseIf e.KeyCode = Keys.Up Then
            ' Pressing Up on the top visible row moves the cursor to the bottom visible row.
            If Grid1.Row = Grid1.TopRow Then
                Grid1.Row = Grid1.BottomRow
            End If
        ElseIf e.KeyCode = Keys.Down Then
            If Grid1.Row = Grid1.BottomRow Then
                ' Pressing Down on the bottom visible row sets the row to index 0.
                Grid1.Row = 0
            End If
        End If
    End Sub

    Private Sub miExit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Call Exit_Query()
    End Sub

End Class
