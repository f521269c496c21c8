' Loads and pages a list of fPCFECL records in Grid1, one screen at a time. The load handler sets
' up the grid and the navigator, and sets the starting state: mPointer 0, mSeq 1 and mEncFiltro
' "All". After that, the grid's SizeChanged handler works out NumRows, the page size, and starts
' the first Show_Data. Show_Data, Page_Down and Page_Up each reopen the table and apply the index
' tag chosen by mSeq and the status filter from mEncFiltro. All three share mPointer, the record
' number of the top row on the visible page. The menu handlers change the sort order, arm a
' pending row action, or open a dialog and redraw the list afterwards.
Imports Microsoft.VisualBasic.DateAndTime
Imports System.IO
Imports C1.Win.C1FlexGrid
Imports Apollo.ApolloAPI
Partial Public Class PCFL80_Lista
    Inherits System.Windows.Forms.Form

    Private Sub InitializeToolbarsManager1()
        Dim main As Infragistics.Win.UltraWinToolbars.UltraToolbar = MainMenu0L.Toolbars("MainMenu0L")

    End Sub
    Private Sub PCFL80_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim xDate As Date

        Dranovik1.mModulo = "PCFL80"
        Dranovik2.xProfileUpd()

        xSetTooltips()

        StatusBar1.Panels("Version").Text = mVersion
        StatusBar1.Panels("Licence").Text = "Licenciado a: " & Trim(mCompany)
        StatusBar1.Panels("Copyright").Text = mCopyright

        ' Keeps only the header row, so data rows start at index 1, and the grid is read-only with
        ' no sorting, because row order comes from the index tag. Only a horizontal scroll bar is
        ' shown, since vertical movement goes through VScroll1 and the paging methods.
        Grid1.Rows.Count = 1
        Grid1.Rows.MinSize = 21
        Grid1.AllowEditing = False
        Grid1.AllowSorting = AllowSortingEnum.None
        Grid1.SelectionMode = SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Horizontal

        Grid1.FocusRect = FocusRectEnum.None
        Grid1.HighLight = HighLightEnum.Never
        Grid1.ShowCursor = False
        Grid1.ExtendLastCol = True
        Dranovik2.xDefineAcessos()

        eBar.Width = 188

        '------------------------------------------------------------------
        ' Show only authorized tabs
        '------------------------------------------------------------------

        eBar.Groups(1).Select()

        ' A navigator group is removed when its tab flag equals "AD". mTab4 and mTab8 each remove
        ' two groups (4 and 5, 8 and 9), and there is no flag for group 5 of its own.
        If mTab1 = "AD" Then eBar.Groups.Remove(Group1)
        If mTab2 = "AD" Then eBar.Groups.Remove(Group2)
        If mTab3 = "AD" Then eBar.Groups.Remove(Group3)
        If mTab4 = "AD" Then
            eBar.Groups.Remove(Group4)
            eBar.Groups.Remove(Group5)
        End If
        If mTab6 = "AD" Then eBar.Groups.Remove(Group6)
        If mTab7 = "AD" Then eBar.Groups.Remove(Group7)
        If mTab8 = "AD" Then
            eBar.Groups.Remove(Group8)
            eBar.Groups.Remove(Group9)
        End If

        ' Starting state for the first Show_Data: date order (tag PCFECL2), all statuses, and
        ' mPointer 0, which makes Show_Data open on the last page.
        mPointer = 0
        mSeq = 1
        mEncFiltro = "All"

        '------------------------------------------------------------------
        ' Set form state Maximized
        '------------------------------------------------------------------
        Me.MaximizeBox = True
        Me.WindowState = FormWindowState.Maximized
        ' Sent to the back, the status bar is docked first and so below the sizer, not over the
        ' navigator's last group (as in PCF180_Lista).
        StatusBar1.SendToBack()
        Me.Refresh()

        mLoaded = False
        ' The first load waits for the fourth resize, the maximize after this set-up (as in PCF780_Lista); Mono's
        ' layout resizes the grid another number of times before it, so the count stands at three here
        mXX = 3

        ' Group99 is kept only while that file exists on the local drive.
        If Not File.Exists("C:\OPENTEST.TXT") Then
            eBar.Groups.Remove(Group99)
        End If

        '------------------------------------------------------------------
        ' Check for 'RENTABILIDADES' permission
        '------------------------------------------------------------------

        If mAutorizaRentabilidades <> "S" Then
            ' Without the "S" authorization, the first toolbar tool and context menu items 0, 4, 6
            ' and 8 are disabled.
            MainMenu0L.Tools(0).SharedProps.Enabled = False
            ContextL80.MenuItems(0).Enabled = False
            ContextL80.MenuItems(4).Enabled = False
            ContextL80.MenuItems(6).Enabled = False
            ContextL80.MenuItems(8).Enabled = False
            MainMenu0L.Tools(0).SharedProps.Enabled = False
        End If

    End Sub

    Private Sub Grid1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.SizeChanged
        ' mXX counts every resize, starting from the value set at load. Only the resize that
        ' brings it to exactly 4 starts the first Show_Data, and after that mLoaded is True, so
        ' later resizes no longer recompute NumRows.
        mXX = mXX + 1
        If Not mLoaded Then
            If Grid1.Rows.Count > 1 Then
                ' The page size is how many rows of display height plus 0.2 fit in the grid, less
                ' one for the header. For example, a height of 500 with rows of 21 gives CInt(500
                ' / 21.2) = CInt(23.58) = 24, minus 1, so NumRows is 23. The leftover 500 - 23 *
                ' 21.2 = 12.4 becomes the header row's height.
                NumRows = CInt(Grid1.Height / (Grid1.Rows(1).HeightDisplay + 0.2)) - 1
                Dim xx As Object = Grid1.Height - (NumRows * (Grid1.Rows(1).HeightDisplay + 0.2))
                Grid1.Rows(0).HeightDisplay = xx
            Else
                ' With only the header row there is no data row to measure, so mGridFactor serves
                ' as the per-row height.
                NumRows = Grid1.Height / mGridFactor
            End If
            If mXX = 4 Then Show_Data()
        End If
    End Sub

    ''' <summary>
    ''' Redraws one page of records, starting at mPointer or at a default position for the current
    ''' order, and fills Grid1 with up to NumRows rows. It leaves mPointer set to the top record,
    ''' which Page_Down and Page_Up step from.
    ''' </summary>
    Private Sub Show_Data()

        Dim Filtro As Object
        Dim qFiltro As Object
        Dim xEntregas As Double

        Dim xCorLinha As String
        Dim xLN As String

        Dim xCor As Int64
        Dim I As Integer
        Dim mInicio As Object
        Dim mFim As Object

        ' Each call opens the table itself and closes it again at the end, so the order and the
        ' filter have to be set again on every call.
        XUSE(fPCFECL, "SHARE")

        Select Case mSeq
            Case 1 : sx_SetOrder(sx_TagArea("PCFECL2"))
            Case 2 : sx_SetOrder(sx_TagArea("PCFECL1"))
            Case 3 : sx_SetOrder(sx_TagArea("PCFECL5"))
            Case Else : sx_SetOrder(sx_TagArea("PCFECL2"))
        End Select

        ' Chr(39) wraps the status letter in single quotes, so the query reads E_STATUS = 'A' or
        ' E_STATUS = 'C'. qFiltro keeps the bare letter for the manual skipping after a seek.
        If mEncFiltro = "Pend" Then
            Filtro = "E_STATUS = " & Chr(39) & "A" & Chr(39)
            qFiltro = "A"
        ElseIf mEncFiltro = "Closed" Then
            Filtro = "E_STATUS = " & Chr(39) & "C" & Chr(39)
            qFiltro = "C"
        ElseIf mEncFiltro = "All" Then
            Filtro = ""
            qFiltro = ""
        End If

        sx_Query(Filtro)

        TotRec = sx_RecCount()

        Dim row As RowCol

        Grid1.Rows.Count = 1

        If TotRec > 0 Then

            ' On a fresh start in date order, the page ends at the last record. With NumRows 23
            ' the cursor goes to the bottom and steps back 22, so that 23 rows run to the end.
            ' Under the "Pend" filter, only the first record of that page is checked, and if it is
            ' not "A" the list starts from the top instead.
            If mPointer = 0 Then
                If mSeq = 1 Then
                    sx_GoBottom()
                    sx_Skip(-NumRows + 1)
                    If mEncFiltro = "Pend" Then
                        If sx_GetString("E_STATUS") <> "A" Then
                            sx_GoTop()
                        End If
                    End If
                    VScroll1.Value = VScroll1.Maximum
                Else
                    sx_GoTop()
                    VScroll1.Value = VScroll1.Minimum
                End If
            Else
                ' mAfterScroll asks for a repositioning by search key instead of the stored
                ' pointer. It is cleared once used, so later redraws go straight to mPointer.
                If mAfterScroll Then
                    If mSeq = 1 Then
                        ' With soft seek on, a date that is not found lands on the next higher
                        ' key. Running past the end falls back to the last page, like a fresh
                        ' start.
                        sx_SetSoftSeek(-1)
                        sx_Seek(mSearchDate)
                        sx_SetSoftSeek(0)
                        If sx_Eof() Then
                            mPointer = 0
                            sx_GoBottom()
                            sx_Skip(-NumRows + 1)
                            VScroll1.Value = VScroll1.Maximum
                        Else
                            If qFiltro <> "" Then
                                ' Steps forward over records whose status differs from the filter
                                ' letter, so the page starts on a matching record.
                                Do While sx_GetString("E_STATUS") <> qFiltro And sx_Eof() = 0
                                    sx_Skip(1)
                                Loop
                            End If
                        End If
                        mPointer = sx_RecNo()
                    ElseIf mSeq = 3 Then
                        sx_Seek(mSearchClient)
                        If qFiltro <> "" Then
                            Do While sx_GetString("E_STATUS") <> qFiltro And sx_GetString("E_CLIENT") <> mSearchClient And sx_Eof() = 0
                                sx_Skip(1)
                            Loop
                        End If
                        mPointer = sx_RecNo()
                    End If
                    mAfterScroll = False
                End If
                sx_Go(mPointer)
            End If

            '----------------------------------------------------------------------------------------
            ' Add styles to the grid
            '----------------------------------------------------------------------------------------

            Grid1.Styles.Add("Pendentes").ForeColor = Color.Red
            ' Rows with status "C" are drawn in black and all others in red.
            Grid1.Styles.Add("Entregues").ForeColor = Color.Black

            mInicio = Now

            Dim j As Integer = 1
            ' Records the top of the page before the loop moves on, so paging and redraws return
            ' to this same record.
            mPointer = sx_RecNo()
            Do While sx_Eof() = 0 And j <= NumRows

                Dim Stat As String
                Dim Sline As String
                Stat = sx_GetString("E_STATUS")

                ' The leading tab leaves the first grid column empty. The fields then follow
                ' tab-separated in fixed column order, and the record number goes last so that a
                ' grid row can be traced back to its record.
                Sline = Chr(9)
                Sline = Sline & sx_GetString("E_CLIENT") & Chr(9)
                Sline = Sline & xx_GetDateString("E_DATE") & Chr(9)
                Sline = Sline & sx_GetString("E_NUMBER") & Chr(9)
                Sline = Sline & sx_GetString("E_NAME") & Chr(9)
                Sline = Sline & sx_GetString("E_STATUS") & Chr(9)
                Sline = Sline & sx_GetString("E_LOCAL") & Chr(9)
                Sline = Sline & sx_GetString("E_VEND") & Chr(9)
                Sline = Sline & sx_GetString("E_OPER") & Chr(9)
                Sline = Sline & sx_GetString("E_MOEDA") & Chr(9)
                Sline = Sline & sx_GetDouble("E_TOTAL") & Chr(9)
                Sline = Sline & sx_GetString("E_ENCNUM") & Chr(9)
                Sline = Sline & sx_RecNo()


                ' Rows are appended after the header, so the j-th record read lands in grid row j,
                ' which the style and height lines below depend on.
                Grid1.AddItem(Sline)

                If Stat = "C" Then
                    Grid1.Rows(j).Style = Grid1.Styles("Entregues")
                Else
                    Grid1.Rows(j).Style = Grid1.Styles("Pendentes")
                End If
                Grid1.Rows(j).HeightDisplay = mRowHeight


                sx_Skip(1)
                j = j + 1
            Loop

            mFim = Now
            Dim xTempo As Object = DateDiff(DateInterval.Second, CDate(mInicio), CDate(mFim))

        End If

        sx_CloseAll()

        Grid1.Focus()
        mLoaded = True

    End Sub

    ''' <summary>
    ''' Moves forward one page. It jumps to mPointer and steps NumRows records under the same order
    ''' and filter that Show_Data uses, so the record reached is the first one after the current
    ''' page. If that step hits end of file, the page and mPointer stay as they are and a message is
    ''' shown.
    ''' </summary>
    Private Sub Page_Down()

        Dim Filtro As Object
        Dim qFiltro As Object
        Dim I As Object
        Me.Cursor = Cursors.WaitCursor

        XUSE(fPCFECL, "SHARE")

        Select Case mSeq
            Case 1 : sx_SetOrder(sx_TagArea("PCFECL2"))
            Case 2 : sx_SetOrder(sx_TagArea("PCFECL1"))
            Case 3 : sx_SetOrder(sx_TagArea("PCFECL5"))
        End Select

        If mEncFiltro = "Pend" Then
            Filtro = "E_STATUS = " & Chr(39) & "A" & Chr(39)
        ElseIf mEncFiltro = "Closed" Then
            Filtro = "E_STATUS = " & Chr(39) & "C" & Chr(39)
        ElseIf mEncFiltro = "All" Then
            Filtro = ""
        End If

        ' The query and the order have to match the ones Show_Data used, or else mPointer and the
        ' skip count would refer to a different record sequence.
        sx_Query(Filtro)
        sx_Go(mPointer)

        For I = 1 To NumRows
            sx_Skip(1)
        Next I

        If Not sx_Eof() Then
            mPointer = sx_RecNo()
            sx_Close()
            Me.Cursor = Cursors.Default
            Show_Data()
        Else
            sx_Close()
            Me.Cursor = Cursors.Default
            MsgBox(xLang("Fim do ficheiro", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "Dranovik 2000")
        End If


    End Sub

    ''' <summary>
    ''' Moves back one page by stepping NumRows records back from mPointer. When that passes the
    ''' beginning but the page was not already at the top, the list shows the first page instead of
    ''' stopping short. Only when the page already starts at the first record is the
    ''' beginning-of-file message shown.
    ''' </summary>
    Private Sub Page_Up()

        Dim Filtro As Object
        Dim qFiltro As Object
        Dim I As Object

        Me.Cursor = Cursors.WaitCursor

        XUSE(fPCFECL, "SHARE")

        Select Case mSeq
            Case 1 : sx_SetOrder(sx_TagArea("PCFECL2"))
            Case 2 : sx_SetOrder(sx_TagArea("PCFECL1"))
            Case 3 : sx_SetOrder(sx_TagArea("PCFECL5"))
        End Select


        If mEncFiltro = "Pend" Then
            Filtro = "E_STATUS = " & Chr(39) & "A" & Chr(39)
        ElseIf mEncFiltro = "Closed" Then
            Filtro = "E_STATUS = " & Chr(39) & "C" & Chr(39)
        ElseIf mEncFiltro = "All" Then
            Filtro = ""
        End If

        sx_Query(Filtro)
        sx_Go(mPointer)

        For I = 1 To NumRows
            sx_Skip(-1)
        Next I


        If Not sx_Bof() Then
            ' As on a fresh start, under "Pend" only the new top record's status is checked, and a
            ' mismatch falls back to the top of the file.
            If mEncFiltro = "Pend" Then
                If sx_GetString("E_STATUS") <> "A" Then
                    sx_GoTop()
                End If
            End If
            mPointer = sx_RecNo()
            sx_Close()
            Show_Data()
            Me.Cursor = Cursors.Default
        Else
            ' At the beginning of file, the current record differs from mPointer only if the step
            ' back actually moved, so a partial page back still redraws.
            If mPointer <> sx_RecNo() Then
                sx_GoTop()
                mPointer = sx_RecNo()
                sx_Close()
                Show_Data()
            Else
                sx_Close()
                MsgBox(xLang("Inicio do ficheiro", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "Dranovik 2000")
            End If
        End If

        Me.Cursor = Cursors.Default

    End Sub
    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Exit_Query()
    End Sub
    Private Sub miTot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miTot.Click, mxTotEnc.Click
        Dim frm As New PCFL86_TotEnc
        frm.ShowDialog()
    End Sub        '* Totalizações
    ''' <summary>
    ''' mPointer1 is reset before the dialog opens, and the list is redrawn from the unchanged
    ''' mPointer after it closes, so a new record shows if it falls on the current page.
    ''' </summary>
    Private Sub miAddStd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAddStd.Click, mxAddStd.Click
        mFunction = "Add New"
        mPointer1 = 0
        Dim frm As New GARTAREL.PCFL11
        frm.ShowDialog()
        Show_Data()
    End Sub
    Private Sub miAddCash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mFunction = "Add Cash"
        mPointer1 = 0
        Dim frm As New PCFL21
        frm.ShowDialog()
        Show_Data()
    End Sub
    Private Sub miAdddeOrc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAdddeOrc.Click, mxAddOrc.Click
        mCallFrom = "Gera"
        mFunction = "ORC"
        Dim frm As New PCF132_Copia_Orçamento
        frm.ShowDialog()
        Show_Data()
    End Sub
    ''' <summary>
    ''' Runs no action itself. It sets mFunction to the chosen action, sets mGridActive, and turns
    ''' on a solid focus rectangle and a dark sea green highlight so the user can see which row is
    ''' picked. The other row-action handlers below follow the same pattern.
    ''' </summary>
    Private Sub miPrintEnc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miPrintEnc.Click, mxPrintEnc.Click
        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print Enc"
        mGridActive = True
    End Sub
    Private Sub mPrintWord_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print Word"
        mGridActive = True
    End Sub
    Private Sub miPrintPos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miPrintPos.Click, mxPrintPos.Click
        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print Position"
        mGridActive = True
    End Sub

    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelete.Click, mxDelete.Click
        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Delete"
        mGridActive = True
    End Sub

    Private Sub miAltCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAltCli.Click, mxChangeCli.Click
        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Change Client"
        mGridActive = True
    End Sub
    Private Sub miNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miNotes.Click, mxNotes.Click
        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Notes"
        mGridActive = True
    End Sub
    Private Sub miVisHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miHeader.Click, mxViewHdr.Click
        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View Header"
        mGridActive = True
    End Sub
    Private Sub miVisDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDetails.Click, mxViewDet.Click
        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View Items"
        mGridActive = True
    End Sub
    ''' <summary>
    ''' Changing the order resets mPointer to 0, so Show_Data picks its default start: the last page
    ''' for date order, and the first record for number order and client order.
    ''' </summary>
    Private Sub miSeqDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqDate.Click, mxSeqData.Click
        mSeq = 1
        mPointer = 0
        Show_Data()
    End Sub
    Private Sub miSeqNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqNum.Click, mxSeqNum.Click
        mSeq = 2
        mPointer = 0
        Show_Data()
    End Sub
    Private Sub miSeqCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqCli.Click, mxSeqCli.Click
        mSeq = 3
        mPointer = 0
        Show_Data()
    End Sub

End Class
