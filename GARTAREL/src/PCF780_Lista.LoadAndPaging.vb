' Loads and pages a read-only list of PCFPAG records into Grid1, one screenful at a time. Load
' sets up the grid and side bar and sets mLoaded, after which Grid1_SizeChanged works out NumRows
' from the grid height and calls Show_Data on the fourth resize. Show_Data, Page_Down, Page_Up and
' the scroll bar handlers share mSeq (which index tag orders the list), mPGFiltro (an R_TYPE
' filter or "All") and mPointer (record number of the first row shown, 0 meaning a default start
' is picked). The paging routines move mPointer, close the file and call Show_Data to redraw.
Imports Apollo.ApolloAPI
Imports Microsoft.VisualBasic
Imports C1.Win
Imports PureComponents.Navigator
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinStatusBar
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinScrollBar

Partial Public Class PCF780_Lista
    Inherits System.Windows.Forms.Form

    Private Sub PCF780_Lista_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Lasernet1.mModulo = "PCF780"

        xSetTooltips()
        Lasernet2.xProfileUpd()
        ' Only the header row is kept; Show_Data appends data rows after it. The grid is read-only
        ' and unsorted, and it shows only a horizontal scroll bar, because vertical movement goes
        ' through VScroll1 and the PageUp/PageDown keys.
        Grid1.Rows.Count = 1
        Grid1.Rows.MinSize = 21
        Grid1.AllowEditing = False
        Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Horizontal
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False
        Grid1.ContextMenu = Context780
        Grid1.ExtendLastCol = True

        StatusBar1.Panels("Version").Text = mVersion
        StatusBar1.Panels("Licence").Text = "Licenciado a: " & Trim(mCompany)
        StatusBar1.Panels("Copyright").Text = mCopyright


        Lasernet2.xDefineAcessos()

        eBar.Width = 188

        ' Each side bar group is removed when its mTabN flag is "AD"; mTab4 and mTab8 each remove
        ' two groups.
        eBar.Groups(7).Select()
        If mTab1 = "AD" Then
            eBar.Groups.Remove(Group1)
        End If
        If mTab2 = "AD" Then
            eBar.Groups.Remove(Group2)
        End If
        If mTab3 = "AD" Then
            eBar.Groups.Remove(Group9)
        End If
        If mTab4 = "AD" Then
            eBar.Groups.Remove(Group8)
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


        ' These are the start values Show_Data reads: pointer 0 makes it choose a start record,
        ' sequence 1 selects the PCFPAG3 order, and "All" disables the R_TYPE filter.
        mPointer = 0
        mSeq = 1
        mPGFiltro = "All"

        MaximizeBox = True
        WindowState = FormWindowState.Maximized
        StatusBar1.BringToFront()

        Me.Refresh()
        ' The first load waits for the fourth resize, the maximize after this set-up; Mono's scaling and layout
        ' resize the grid another number of times than three before it, so the count stands at three here
        mXX = 3
        ' Until this is set, resizes only count in mXX and do not recompute NumRows or load data.
        mLoaded = True

    End Sub


    Private Sub Grid1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.SizeChanged

        mXX = mXX + 1
        If mLoaded Then

            '2006.10.13  - Acerta tamanho da zona scrollable de acordo com o n. de rows
            If Grid1.Rows.Count > 1 Then

                ' NumRows holds the number of data rows that fit, with 0.2 added to each row's
                ' height. For example, a height of 441 with 21-pixel rows gives CInt(441 / 21.2) -
                ' 1 = 20 rows, and the leftover 441 - 20 × 21.2 = 17 becomes the header row
                ' height.
                NumRows = (CInt(Grid1.Height / (Grid1.Rows(1).HeightDisplay + 0.2)) - 1)
                Dim xDif As Object = Grid1.Height - (NumRows * (Grid1.Rows(1).HeightDisplay + 0.2))
                Grid1.Rows(0).HeightDisplay = xDif

            Else

                ' With no data row to measure yet, mGridFactor stands in as the row height.
                NumRows = CInt(Grid1.Height / mGridFactor)

            End If

            If mXX = 4 Then
                Show_Data()
            End If

        End If

    End Sub


    ''' <summary>
    ''' Redraws up to NumRows records starting at mPointer under the current order and filter. It
    ''' also rewrites each record's R_NAME from the PCFFOR lookup as it goes, which is why the file
    ''' is opened "RW" here.
    ''' </summary>
    Private Sub Show_Data()

        Dim mDocumFile, mLang, mName, mNameFor, mIndex, mQuery As Object
        Dim i As Integer
        Dim mLine As String


        mDocumFile = xUse(fPCFPAG, "RW")


        Select Case mSeq

            Case 1
                sx_SetOrder(sx_TagArea("PCFPAG3"))

            Case 2
                sx_SetOrder(sx_TagArea("PCFPAG2"))

            Case 3
                sx_SetOrder(sx_TagArea("PCFPAG1"))

        End Select


        mNameFor = xUse(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))

        sx_Select(mDocumFile)

        ' mIndex holds the bare type letter here, and the R_TYPE comparisons and seeks below use
        ' it as that letter.
        If mPGFiltro = "All" Then

            mIndex = ""
            sx_Query("")

        ElseIf mPGFiltro = "F" Then

            mQuery = "R_TYPE = 'F'"
            mIndex = "F"
            sx_Query(mQuery)

        ElseIf mPGFiltro = "L" Then

            mQuery = "R_TYPE = 'L'"
            mIndex = "L"
            sx_Query(mQuery)

        ElseIf mPGFiltro = "D" Then

            mQuery = "R_TYPE = 'D'"
            mIndex = "D"
            sx_Query(mQuery)

        End If

        TotRec = sx_RecCount()

        ' Clears the grid back to the header row before the page is refilled.
        Grid1.Rows.Count = 1

        If TotRec > 0 Then

            If mPointer = 0 Then

                If mSeq = 1 Then

                    If mPGFiltro = "All" Then

                        sx_SetOrder(sx_TagArea("PCFPAG3"))
                        sx_GoBottom()

                        ' Starts NumRows - 6 records above the last one. For example, with NumRows
                        ' = 20 it backs up 14 records, so 15 records are shown and the bottom rows
                        ' stay empty.
                        For i = 1 To (NumRows - 6)
                            sx_Skip(-1)

                        Next i

                        mPointer = sx_RecNo()

                    Else

                        sx_SetOrder(sx_TagArea("PCFPAG3"))
                        sx_GoBottom()

                        ' Walks back from the end to the last record whose type matches, then
                        ' backs up the same NumRows - 6 from there.
                        Do While Not sx_Bof()

                            If sx_GetString("R_TYPE") = mIndex Then

                                For i = 1 To (NumRows - 6)
                                    sx_Skip(-1)

                                Next i

                                mPointer = sx_RecNo()

                                Exit Do
                            Else
                                sx_Skip(-1)

                            End If

                        Loop

                    End If

                    VScroll1.Value = VScroll1.Maximum

                ElseIf mSeq = 2 Then

                    If mPGFiltro = "All" Then

                        sx_GoTop()
                        mPointer = sx_RecNo()

                    Else

                        ' Switches to PCFPAG4 only to seek the first record of the wanted type,
                        ' then restores PCFPAG2 so the listing keeps the sequence-2 order.
                        sx_SetOrder(sx_TagArea("PCFPAG4"))
                        sx_Seek(mIndex)
                        mPointer = sx_RecNo()
                        sx_SetOrder(sx_TagArea("PCFPAG2"))

                    End If

                    VScroll1.Value = VScroll1.Minimum

                ElseIf mSeq = 3 Then

                    If mPGFiltro = "All" Then

                        sx_GoTop()
                        mPointer = sx_RecNo()

                    Else

                        sx_SetOrder(sx_TagArea("PCFPAG5"))
                        sx_Seek(mIndex)
                        mPointer = sx_RecNo()
                        sx_SetOrder(sx_TagArea("PCFPAG1"))

                    End If

                    VScroll1.Value = VScroll1.Minimum

                End If

            Else

                ' A nonzero pointer set by paging or the scroll bar is used as it stands, with no
                ' recalculation.
                sx_Go(mPointer)

            End If

            i = 1
            While sx_Eof() = 0 And i <= NumRows

                mName = sx_GetString("R_ACCOUNT")
                mLang = sx_GetString("R_NAME")

                sx_Select(mNameFor)
                ' Seeks the account in the PCFFOR file. When the seek lands on a record, its
                ' F_NAME replaces the stored R_NAME; otherwise R_NAME is kept.
                sx_Seek(mName)

                If sx_Eof() = 0 Then

                    mLang = sx_GetString("F_NAME")

                End If

                sx_Select(mDocumFile)
                ' Locks and writes the chosen name back into the PCFPAG record, so the stored name
                ' matches what the grid shows.
                sx_Rlock(sx_RecNo)
                sx_PutString("R_NAME", mLang)
                sx_Commit()

                ' The leading tab leaves grid column 0 empty. The record number goes in the last
                ' column.
                mLine = vbTab
                mLine = mLine & sx_GetString("R_TYPE") & vbTab
                mLine = mLine & sx_GetString("R_METHOD") & vbTab
                mLine = mLine & mName & vbTab
                mLine = mLine & xx_GetDateString("R_ENTRY_DT") & vbTab
                mLine = mLine & sx_GetString("R_DOCUM") & vbTab
                mLine = mLine & mLang & vbTab
                ' The amount column shows R_VALUE minus R_DESCT.
                mLine = mLine & sx_GetDouble("R_VALUE") - sx_GetDouble("R_DESCT") & vbTab
                mLine = mLine & sx_GetString("R_REF") & vbTab
                mLine = mLine & sx_RecNo

                Grid1.AddItem(mLine)
                sx_Skip(1)

                i = i + 1
            End While
        End If

        ' Closes both work areas opened above, the PCFPAG file and the PCFFOR file.
        sx_CloseAll()
        Grid1.Focus()

    End Sub


    ''' <summary>
    ''' Moves mPointer forward by one page under the same order and filter, and redraws only if that
    ''' does not run past the end.
    ''' </summary>
    Private Sub Page_Down()

        Dim mDocumFile, mIndex, mLeft As Object

        mDocumFile = xUse(fPCFPAG, "SHARE")


        Select Case mSeq

            Case 1
                sx_SetOrder(sx_TagArea("PCFPAG3"))

            Case 2
                sx_SetOrder(sx_TagArea("PCFPAG2"))

            Case 3
                sx_SetOrder(sx_TagArea("PCFPAG1"))

        End Select

        If mPGFiltro = "All" Then

            mIndex = ""
            sx_Query("")

        ElseIf mPGFiltro = "F" Then

            mIndex = "R_TYPE = 'F'"
            sx_Query(mIndex)

        ElseIf mPGFiltro = "D" Then

            mIndex = "R_TYPE = 'D'"
            sx_Query(mIndex)

        ElseIf mPGFiltro = "L" Then

            mIndex = "R_TYPE = 'L'"
            sx_Query(mIndex)

        End If


        ' For a filter, mIndex holds the full query text here, unlike in Show_Data.
        sx_Query(mIndex)
        sx_Go(mPointer)

        For mLeft = 1 To NumRows
            sx_Skip(1)
        Next

        ' When the end is reached, mPointer is left unchanged, so the current page stays on
        ' screen.
        If Not sx_Eof() Then

            mPointer = sx_RecNo()
            sx_Close()
            Me.Cursor = Cursors.Default
            Show_Data()

        Else

            sx_Close()
            Me.Cursor = Cursors.Default
            MsgBox(xLang("Fim do ficheiro", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "Lasernet 2000")

        End If

    End Sub


    ''' <summary>
    ''' Moves back one page. A partial page at the start is handled by jumping to the first record,
    ''' and the message is shown only when the view is already there.
    ''' </summary>
    Private Sub Page_Up()

        Dim mDocumFile, mIndex, mLeft As Object

        mDocumFile = xUse(fPCFPAG, "SHARE")


        Select Case mSeq

            Case 1
                sx_SetOrder(sx_TagArea("PCFPAG3"))

            Case 2
                sx_SetOrder(sx_TagArea("PCFPAG2"))

            Case 3
                sx_SetOrder(sx_TagArea("PCFPAG1"))

        End Select


        If mPGFiltro = "All" Then

            mIndex = ""
            sx_Query("")

        ElseIf mPGFiltro = "F" Then

            mIndex = "R_TYPE = 'F'"
            sx_Query(mIndex)

        ElseIf mPGFiltro = "D" Then

            mIndex = "R_TYPE = 'D'"
            sx_Query(mIndex)

        ElseIf mPGFiltro = "L" Then

            mIndex = "R_TYPE = 'L'"
            sx_Query(mIndex)

        End If

        sx_Query(mIndex)

        sx_Go(mPointer)

        For mLeft = 1 To NumRows
            sx_Skip(-1)
        Next

        If Not sx_Bof() Then

            mPointer = sx_RecNo()
            sx_Close()
            Show_Data()
            Me.Cursor = Cursors.Default

        Else

            ' A different record means the backward skip hit the start before a full page, so the
            ' view snaps to the first record. An equal one means nothing can move.
            If mPointer <> sx_RecNo() Then

                sx_GoTop()
                mPointer = sx_RecNo()
                sx_Close()
                Show_Data()

            Else
                sx_Close()
                MsgBox(xLang("Inicio do ficheiro", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "Lasernet 2000")
            End If
            Me.Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Redraws from the mPointer left by the last Scroll event when the thumb is released.
    ''' </summary>
    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp

        Show_Data()

    End Sub

    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll

        Dim mDocumFile, mTrans, mPos As Object

        ' Maps the scroll value onto a record offset. For example, a value of 45 with TotRec = 200
        ' gives Int(9000 / 91) - 1 = 97 records skipped from the top.
        mPos = Int((e.NewValue * TotRec) / 91) - 1

        mDocumFile = xUse(fPCFPAG, "SHARE")

        Select Case mSeq

            Case 1
                sx_SetOrder(sx_TagArea("PCFPAG3"))

            Case 2
                sx_SetOrder(sx_TagArea("PCFPAG2"))

            Case 3
                sx_SetOrder(sx_TagArea("PCFPAG1"))

        End Select


        If mPGFiltro = "All" Then
            sx_Query("")
        Else
            sx_Query("R_TYPE = '" & mPGFiltro & "'")
        End If

        sx_GoTop()
        sx_Skip(mPos)
        mPointer = sx_RecNo()


        ' The tooltip shows the field matching the current order: entry date, document or account.
        Select Case mSeq

            Case 1
                mTrans = xx_GetDateString("R_ENTRY_DT")

            Case 2
                mTrans = sx_GetString("R_DOCUM")

            Case 3
                mTrans = sx_GetString("R_ACCOUNT")

        End Select

        ToolTip1.SetToolTip(VScroll1, mTrans)

        sx_Close()

        Show_Data()

    End Sub

    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown

        If e.KeyCode = Keys.PageUp Then

            Call Page_Up()

        ElseIf e.KeyCode = Keys.PageDown Then

            Call Page_Down()

        ElseIf e.KeyCode = Keys.Up Then

            ' Up on the top visible row wraps to the bottom visible row, and Down on the bottom
            ' row wraps to row 0.
            If Grid1.Row = Grid1.TopRow Then

                Grid1.Row = Grid1.BottomRow

            End If

        ElseIf e.KeyCode = Keys.Down Then

            If Grid1.Row = Grid1.BottomRow Then
                Grid1.Row = 0
            End If

        ElseIf e.Alt And e.KeyCode = Keys.F Then

            ' This form is disposed once the other list, opened modally, closes (Mono).
            Dim mForm As New PCF280_Lista
            mForm.ShowDialog()
            Dispose()

        ElseIf e.Alt And e.KeyCode = Keys.E Then

            Dim mForm As New PCFF80_Lista
            mForm.ShowDialog()
            Dispose()

        ElseIf e.Alt And e.KeyCode = Keys.C Then

            Dim mForm As New PCF770_Lista
            mForm.ShowDialog()
            Dispose()

        ElseIf e.Alt And e.KeyCode = Keys.P Then

        End If

    End Sub

    ''' <summary>
    ''' Hands closing over to Exit_Query.
    ''' </summary>
    Private Sub miExit_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Exit_Query()

    End Sub
End Class
