' Lists receipt records from the fPCFREC file in a paged grid. Show_Data opens the file through
' the Apollo API, picks an index tag from mSeq and applies the type filter in mRecFiltro. It then
' fills at most NumRows rows starting at record mPointer and closes every table again. Page_Up and
' Page_Down reopen the file, walk NumRows records from mPointer and call Show_Data with the new
' start. The vertical scrollbar reads a fractional position through the code4/d4 calls and leaves
' mSearchDate, mSearchClient and mAfterScroll for Show_Data to act on when the mouse is released.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32
Imports System
Imports System.Windows.Forms
Imports System.Data
Imports System.IO
Imports System.Math
Imports Apollo.ApolloAPI
Imports PureComponents.NicePanel
Imports PureComponents.Navigator

Partial Public Class PCF580_Lista
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Sets up the grid, navigator and status bar before any data is read. mPointer 0 and mSeq 1
    ''' make the first Show_Data open on the last page in entry-date order, with no type filter.
    ''' </summary>
    Private Sub PCF580_Lista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.NicePanel1.Visible = False

        ' The radio button chosen depends only on whether the trimmed mContrib equals this fixed
        ' code; every other value selects rbFormat2.
        If Trim$(mContrib) = "502884347" Then
            Me.rbFormat1.Checked = True
        Else
            Me.rbFormat2.Checked = True
        End If

        mModulo = "PCF580"
        xSetTooltips()
        xProfileUpd()

        ' Only the header row remains here; Show_Data rebuilds the data rows with AddItem on each
        ' call.
        Me.Grid1.Rows.Count = 1
        Me.Grid1.Rows.MinSize = 21

        StatusBar1.Panels("Version").Text = mVersion
        StatusBar1.Panels("Licence").Text = "Licenciado a: " & Trim$(mCompany)
        StatusBar1.Panels("Copyright").Text = mCopyright

        'SETA GRID
        Grid1.AllowEditing = False
        Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Horizontal
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False
        Grid1.ContextMenu = Context580

        Grid1.ExtendLastCol = True

        xDefineAcessos()

        eBar.Width = 188
        eBar.Groups(3).Select()

        ' Each navigator group is removed when its access flag is "AD"; mTab4 and mTab8 each
        ' remove two groups.
        If mTab1 = "AD" Then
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

        mPointer = 0
        mSeq = 1

        mRecFiltro = "All"

        Me.MaximizeBox = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        ' Sent to the back, the status bar is docked first and so below the sizer, not over the
        ' navigator's last group (as in PCF180_Lista).
        StatusBar1.SendToBack()

        Me.Refresh()

        ' mLoaded is set only now, so Grid1_SizeChanged ignores any resize that happens before
        ' this point.
        mLoaded = True
        Show_Data()
    End Sub
    ''' <summary>
    ''' Recomputes how many data rows fit and gives the leftover height to the header row, so the
    ''' rows fill the grid exactly. Example: a height of 430 with a data row of 20 gives CInt(430 /
    ''' 20.2) - 1 = 20 rows and a header of 430 - 20 * 20.2 = 26.
    ''' </summary>
    Private Sub Grid1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.SizeChanged
        Dim d As Object
        If mLoaded = True Then
            If Grid1.Rows.Count > 1 Then
                NumRows = CInt(Grid1.Height / (Grid1.Rows(1).HeightDisplay + 0.2)) - 1

                d = Grid1.Height - (NumRows * (Grid1.Rows(1).HeightDisplay + 0.2))

                Grid1.Rows(0).HeightDisplay = d
            Else
                ' With no data row to measure, a row of 20 plus the 0.2 margin is assumed.
                NumRows = CInt(Grid1.Height / 20.2) - 1
            End If
            Show_Data()
        End If
    End Sub
    Private Sub Show_Data()
        Dim z As Object
        Dim zCli As Object
        Dim i As Integer
        Dim mLine As String
        Dim mFilter As String
        Dim mFiltro As Object
        Dim mValor As Object
        Dim mExp As Object
        Dim mLiq As Object

        ' Opened read-write because blank client names are written back into R_NAME below.
        z = DranovikX.xUse(fPCFREC, "RW")
        Select Case mSeq
            Case 1
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFREC5"))
            Case 2
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFREC4"))
            Case 3
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFREC1"))
        End Select

        zCli = DranovikX.xUse(fNORVALIA, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA1"))

        ' Opening the client file changed the current area, so the receipt area is selected again
        ' before the query.
        Apollo.ApolloAPI.sx_Select(z)

        ' mFiltro keeps the bare R_TYPE letter for the record-by-record tests below, while mFilter
        ' holds the query expression. An mRecFiltro value not listed sets no query and leaves
        ' mFiltro as Nothing.
        If mRecFiltro = "All" Then
            mFiltro = ""
            Apollo.ApolloAPI.sx_Query("")
        ElseIf mRecFiltro = "Che" Then
            mFilter = "R_TYPE = 'R'"
            mFiltro = "R"
            sx_Query(mFilter)
        ElseIf mRecFiltro = "Pre" Then
            mFilter = "R_TYPE = 'P'"
            mFiltro = "P"
            Apollo.ApolloAPI.sx_Query(mFilter)
        ElseIf mRecFiltro = "Let" Then
            mFilter = "R_TYPE = 'L'"
            mFiltro = "L"
            sx_Query(mFilter)
        ElseIf mRecFiltro = "Cre" Then
            mFilter = "R_TYPE = 'C'"
            mFiltro = "C"
            sx_Query(mFilter)
        ElseIf mRecFiltro = "RProv" Then
            mFilter = "R_TYPE = '+'"
            mFiltro = "+"
            sx_Query(mFilter)
        End If

        Apollo.ApolloAPI.sx_GoTop()

        TotRec = Apollo.ApolloAPI.sx_RecCount

        Grid1.Rows.Count = 1

        If TotRec > 0 Then
            ' mPointer 0 means no page start is known yet, as after loading or after changing the
            ' sequence.
            If mPointer = 0 Then
                If mSeq = 1 Then
                    If mRecFiltro = "All" Then
                        ' In date order the list opens on its last page by stepping back NumRows -
                        ' 6 records from the last one. With NumRows 20, the page holds 15 records
                        ' and leaves five rows empty.
                        sx_SetOrder(sx_TagArea("PCFREC5"))
                        Apollo.ApolloAPI.sx_GoBottom()

                        For i = 1 To (NumRows - 6)
                            Apollo.ApolloAPI.sx_Skip(-1)
                        Next i
                        mPointer = Apollo.ApolloAPI.sx_RecNo
                    Else
                        ' With a filter, it first walks back from the last record until R_TYPE
                        ' equals the filter letter, then steps back the same NumRows - 6. If
                        ' nothing matches, the loop ends at the beginning and mPointer stays 0.
                        sx_SetOrder(sx_TagArea("PCFREC5"))
                        Apollo.ApolloAPI.sx_GoBottom()
                        Do While Not Apollo.ApolloAPI.sx_Bof
                            If (Apollo.ApolloAPI.sx_GetString("R_TYPE") = mFiltro) Then
                                For i = 1 To (NumRows - 6)
                                    Apollo.ApolloAPI.sx_Skip(-1)
                                Next i
                                mPointer = Apollo.ApolloAPI.sx_RecNo
                                Exit Do
                            End If
                            Apollo.ApolloAPI.sx_Skip(-1)
                        Loop
                    End If

                    VScroll1.Value = VScroll1.Maximum
                ElseIf mSeq = 2 Then
                    If mRecFiltro = "All" Then
                        Apollo.ApolloAPI.sx_GoTop()
                        mPointer = Apollo.ApolloAPI.sx_RecNo
                    Else
                        ' A filtered list in the other sequences starts at the record found by
                        ' seeking the type letter on tag PCFREC6. The sequence's own tag is then
                        ' restored for reading the rows.
                        sx_SetOrder(sx_TagArea("PCFREC6"))
                        Apollo.ApolloAPI.sx_Seek(mFiltro)
                        mPointer = Apollo.ApolloAPI.sx_RecNo

                        sx_SetOrder(sx_TagArea("PCFREC4"))
                    End If

                    VScroll1.Value = VScroll1.Minimum
                ElseIf mSeq = 3 Then
                    If mRecFiltro = "All" Then
                        Apollo.ApolloAPI.sx_GoTop()
                        mPointer = Apollo.ApolloAPI.sx_RecNo()
                    Else
                        sx_SetOrder(sx_TagArea("PCFREC6"))
                        Apollo.ApolloAPI.sx_Seek(mFiltro)
                        mPointer = Apollo.ApolloAPI.sx_RecNo

                        sx_SetOrder(sx_TagArea("PCFREC1"))
                    End If

                    VScroll1.Value = VScroll1.Minimum
                End If
            Else
                ' After a drag, mPointer already holds the record at the thumb position. For date
                ' and client order, the key stored by VScroll1_Scroll is sought again instead.
                If mAfterScroll = True Then
                    If mSeq = 1 Then
                        ' Soft seek is on only for this search, so a date with no exact match
                        ' lands on the next later key rather than at end of file.
                        Apollo.ApolloAPI.sx_SetSoftSeek(-1)
                        Apollo.ApolloAPI.sx_Seek(mSearchDate)
                        Apollo.ApolloAPI.sx_SetSoftSeek(0)

                        If Apollo.ApolloAPI.sx_Eof() Then
                            ' No receipt of the list on or after the date: the last page is shown,
                            ' as the list opens.
                            Apollo.ApolloAPI.sx_GoBottom()
                            For i = 1 To (NumRows - 6)
                                Apollo.ApolloAPI.sx_Skip(-1)
                            Next i
                            VScroll1.Value = VScroll1.Maximum
                        ElseIf mFiltro <> "" Then
                            Do While (Apollo.ApolloAPI.sx_GetString("R_TYPE") <> mFiltro) And Apollo.ApolloAPI.sx_Eof() = False
                                Apollo.ApolloAPI.sx_Skip(1)
                            Loop
                        End If

                        mPointer = Apollo.ApolloAPI.sx_RecNo
                    ElseIf mSeq = 3 Then
                        ' With a filter, records are skipped only while both the type and the
                        ' client differ, so the walk stops at the first record that matches either
                        ' one.
                        sx_Seek(mSearchClient)

                        If mFiltro <> "" Then
                            Do While (Apollo.ApolloAPI.sx_GetString("R_TYPE") <> mFiltro) And (Apollo.ApolloAPI.sx_GetString("R_CLIENT") <> mSearchClient) And Apollo.ApolloAPI.sx_Eof() = False
                                Apollo.ApolloAPI.sx_Skip(1)
                            Loop
                        End If

                        mPointer = Apollo.ApolloAPI.sx_RecNo
                    End If

                    ' Cleared so that later calls, such as paging, use mPointer as given.
                    mAfterScroll = False
                End If

                Apollo.ApolloAPI.sx_Go(mPointer)
            End If

            ' At most NumRows rows are added; the loop stops early at end of file, so a short last
            ' page has fewer rows.
            For i = 1 To NumRows
                If Apollo.ApolloAPI.sx_Eof Then
                    Exit For
                End If

                mCliCode = Apollo.ApolloAPI.sx_GetString("R_CLIENT")
                mCliName = Apollo.ApolloAPI.sx_GetString("R_NAME")
                mValor = Apollo.ApolloAPI.sx_GetDouble("R_VALUE")
                mExp = Apollo.ApolloAPI.sx_GetDouble("R_DESC")
                ' The net amount is the value minus R_DESC, so 100 and 2.5 give 97.5.
                mLiq = mValor - mExp

                ' A blank stored name is looked up in the client file and written back into the
                ' receipt under a record lock, so later loads find it stored. If no client is
                ' found, the blank name is written.
                If Trim$(mCliName) = "" Then
                    sx_Select(zCli)
                    sx_Seek(mCliCode)

                    If Not Apollo.ApolloAPI.sx_Eof Then
                        mCliName = Apollo.ApolloAPI.sx_GetString("C_NAME")
                    End If

                    ' The receipt area must be current again before the lock and write, and before
                    ' the remaining fields are read.
                    sx_Select(z)
                    Apollo.ApolloAPI.sx_Rlock(Apollo.ApolloAPI.sx_RecNo)
                    Apollo.ApolloAPI.sx_PutString("R_NAME", mCliName)
                End If

                ' Columns are tab-separated and start with an empty first column; the record
                ' number goes last, so each grid row carries its source record.
                mLine = vbTab
                mLine &= (Apollo.ApolloAPI.sx_GetString("R_TYPE") & vbTab)
                mLine &= (mCliCode & vbTab)
                mLine &= (xx_GetDateString("R_ENTRY_DT") & vbTab)
                mLine &= (Apollo.ApolloAPI.sx_GetString("R_RECNUM") & vbTab)
                mLine &= (mCliName & vbTab)
                mLine &= (Apollo.ApolloAPI.sx_GetString("R_DOCUM") & vbTab)
                mLine &= (mLiq & vbTab)
                mLine &= (xx_GetDateString("R_VENC_DT") & vbTab)
                mLine &= (mValor & vbTab)
                mLine &= (mExp & vbTab)
                mLine &= (Apollo.ApolloAPI.sx_GetString("R_REF") & vbTab)
                mLine &= Apollo.ApolloAPI.sx_RecNo

                Grid1.AddItem(mLine)
                Grid1.Rows(i).HeightDisplay = mRowHeight

                Apollo.ApolloAPI.sx_Skip(1)
            Next i
        End If

        ' Closes both tables; every later call opens them again.
        Apollo.ApolloAPI.sx_CloseAll()

        Grid1.Focus()
    End Sub
    ''' <summary>
    ''' Moves the page start forward by NumRows records under the same tag and filter as Show_Data,
    ''' then redraws. Here mFiltro holds the full query expression, not the bare letter.
    ''' </summary>
    Private Sub Page_Down()
        Dim z As Object
        Dim i As Integer
        Dim mFiltro As Object

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        z = DranovikX.xUse(fPCFREC, "SHARE")

        Select Case mSeq
            Case 1
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFREC5"))
            Case 2
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFREC4"))
            Case 3
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFREC1"))
        End Select

        If mRecFiltro = "All" Then
            mFiltro = ""
        ElseIf mRecFiltro = "Che" Then
            mFiltro = "R_TYPE = 'R'"
        ElseIf mRecFiltro = "Let" Then
            mFiltro = "R_TYPE = 'L'"
        ElseIf mRecFiltro = "Pre" Then
            mFiltro = "R_TYPE = 'P'"
        ElseIf mRecFiltro = "Cre" Then
            mFiltro = "R_TYPE = 'C'"
        ElseIf mRecFiltro = "RProv" Then
            mFiltro = "R_TYPE = '+'"
        End If

        Apollo.ApolloAPI.sx_Query(mFiltro)

        Apollo.ApolloAPI.sx_Go(mPointer)

        ' From a full page, stepping NumRows records lands on the record after the last one shown.
        ' Reaching end of file leaves the page unchanged and shows the message instead.
        For i = 1 To NumRows
            Apollo.ApolloAPI.sx_Skip(1)
        Next i

        If Not Apollo.ApolloAPI.sx_Eof() Then
            mPointer = Apollo.ApolloAPI.sx_RecNo
            Apollo.ApolloAPI.sx_Close()

            Me.Cursor = System.Windows.Forms.Cursors.Default

            Show_Data()
        Else
            Apollo.ApolloAPI.sx_Close()

            Me.Cursor = System.Windows.Forms.Cursors.Default

            MsgBox(xLang("Fim do ficheiro", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Dranovik 2000")
        End If
    End Sub
    ''' <summary>
    ''' Moves the page start back by NumRows records and redraws, using the same tag and filter as
    ''' Page_Down.
    ''' </summary>
    Private Sub Page_Up()
        Dim z As Object
        Dim i As Integer
        Dim mFiltro As Object

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        z = DranovikX.xUse(fPCFREC, "SHARE")

        Select Case mSeq
            Case 1
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFREC5"))
            Case 2
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFREC4"))
            Case 3
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFREC1"))
        End Select

        If mRecFiltro = "All" Then
            mFiltro = ""
        ElseIf mRecFiltro = "Che" Then
            mFiltro = "R_TYPE = 'R'"
        ElseIf mRecFiltro = "Let" Then
            mFiltro = "R_TYPE = 'L'"
        ElseIf mRecFiltro = "Pre" Then
            mFiltro = "R_TYPE = 'P'"
        ElseIf mRecFiltro = "Cre" Then
            mFiltro = "R_TYPE = 'C'"
        ElseIf mRecFiltro = "RProv" Then
            mFiltro = "R_TYPE = '+'"
        End If

        Apollo.ApolloAPI.sx_Query(mFiltro)
        Apollo.ApolloAPI.sx_Go(mPointer)

        For i = 1 To NumRows
            Apollo.ApolloAPI.sx_Skip(-1)
        Next i

        ' Passing the beginning means less than a full page lies above. If the record reached
        ' differs from mPointer, the first page is shown; otherwise only the message appears.
        ' Example: with NumRows 20 and the page starting at the fifth record, the list jumps to
        ' the first record.
        If Not Apollo.ApolloAPI.sx_Bof() Then
            mPointer = Apollo.ApolloAPI.sx_RecNo
            Apollo.ApolloAPI.sx_Close()

            Show_Data()

            Me.Cursor = System.Windows.Forms.Cursors.Default
        Else
            If mPointer <> Apollo.ApolloAPI.sx_RecNo Then
                Apollo.ApolloAPI.sx_GoTop()
                mPointer = Apollo.ApolloAPI.sx_RecNo
                Apollo.ApolloAPI.sx_Close()
                Show_Data()
            Else
                Apollo.ApolloAPI.sx_Close()

                MsgBox(xLang("Inicio do ficheiro", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Dranovik 2000")
            End If

            Me.Cursor = System.Windows.Forms.Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' The redraw happens only on release, so dragging the thumb only updates the tooltip and the
    ''' saved position.
    ''' </summary>
    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        Show_Data()
    End Sub
    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        Dim vPer As Object
        Dim vDate As Object
        Dim vName As Object
        Dim l As Integer
        Dim FmtPrint As Object

        ' The position fraction is the value divided by 91 and rounded to two places, so a
        ' NewValue of 45 gives 0.49.
        vPer = Dranovik1.Round(e.NewValue / 91, 2)

        cb = code4init()

        db = d4open(cb, CStr(fPCFREC))

        ' The tag mapping matches Show_Data, so the fraction is measured in the same order the
        ' grid uses.
        Select Case mSeq
            Case 1
                Me.Tag = d4tag(db, "PCFREC5")
            Case 2
                Me.Tag = d4tag(db, "PCFREC4")
            Case 3
                Me.Tag = d4tag(db, "PCFREC1")
        End Select

        d4tagSelect(db, Me.Tag)

        rc = d4positionSet(db, vPer)

        ' In record order (mSeq 2) this record is used as the page start as is.
        mPointer = d4recNo(db)

        Select Case mSeq
            Case 1
                l = d4field(db, "R_ENTRY_DT")
                FmtPrint = f4str(l)

                ' The tooltip shows the formatted date, but mSearchDate keeps the raw field
                ' string, which is what Show_Data passes to sx_Seek.
                date4format(FmtPrint, vDate, "DD/MM/CCYY")

                ToolTip1.SetToolTip(VScroll1, vDate)
            Case 2
                l = d4field(db, "R_DOCUM")
                FmtPrint = f4str(l)

                ToolTip1.SetToolTip(VScroll1, FmtPrint)
            Case 3
                l = d4field(db, "R_CLIENT")
                FmtPrint = f4str(l)

                l = d4field(db, "R_NAME")
                vName = f4str(l)

                ToolTip1.SetToolTip(VScroll1, FmtPrint & vbCrLf & Trim$(vName))
        End Select

        rc = code4initUndo(cb)

        If mSeq = 1 Then
            mSearchDate = FmtPrint
        ElseIf mSeq = 3 Then
            mSearchClient = FmtPrint
        End If
        mAfterScroll = True
    End Sub
    ''' <summary>
    ''' PageUp and PageDown page through the file. Up on the top visible row moves to the bottom
    ''' visible row, and Down on the bottom one moves to row 0, so the arrows stay within the loaded
    ''' page.
    ''' </summary>
    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown
        If (e.KeyCode = Keys.PageUp) Then
            Page_Up()
        ElseIf (e.KeyCode = Keys.PageDown) Then
            Page_Down()
        ElseIf (e.KeyCode = Keys.Up) Then
            If Grid1.Row = Grid1.TopRow Then
                Grid1.Row = Grid1.BottomRow
            End If
        ElseIf (e.KeyCode = Keys.Down) Then
            If Grid1.Row = Grid1.BottomRow Then
                Grid1.Row = 0
            End If
        End If
    End Sub
    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Exit_Query()
    End Sub
    Private Sub miNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("Ainda não está implementado", MsgBoxStyle.Critical)
    End Sub
    ''' <summary>
    ''' Resetting mPointer to 0 makes Show_Data choose a fresh start for the new order: the last
    ''' page in date order and the first record in the other two orders.
    ''' </summary>
    Private Sub miSeqDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqDate.Click
        mSeq = 1
        mPointer = 0

        Show_Data()
    End Sub
    Private Sub miSeqRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqRec.Click
        mSeq = 2
        mPointer = 0

        Show_Data()
    End Sub
    Private Sub miSeqCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqCli.Click
        mSeq = 3
        mPointer = 0

        Show_Data()
    End Sub
End Class
