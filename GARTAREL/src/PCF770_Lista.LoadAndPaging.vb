' Shows the payments table as a paged, read-only grid. Show_Data fills one screen of records. It
' starts at the record number held in mPointer, or at a start position chosen by sort order when
' mPointer is 0. Page_Up, Page_Down and the scroll bar move mPointer through the same index order
' (mSeq) and filter (mSoPorPagar, mCPFiltro), then call Show_Data again. Grid1_SizeChanged sets
' NumRows, the page size all of them use. Each routine opens the tables itself and closes them
' before returning, so no table stays open between events.
Imports C1.Win.C1FlexGrid
Imports Apollo.ApolloAPI

Partial Public Class PCF770_Lista
    Inherits System.Windows.Forms.Form

    Private Sub PCF770_Lista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Module code for this form, kept in shared state read elsewhere.
        mModulo = "PCF770"

        Call xSetTooltips()

        DRANOVIK2.xprofileupd()

        ' Leaves only the fixed header row; the data rows are added later by Show_Data.
        Me.Grid1.Rows.Count = 1

        Me.Grid1.Rows.MinSize = 21

        StatusBar1.Panels("Version").Text = mVersion
        StatusBar1.Panels("Licence").Text = "Licenciado a: " & Trim(mCompany)
        StatusBar1.Panels("Copyright").Text = mCopyright

        Grid1.AllowEditing = False
        Grid1.AllowSorting = AllowSortingEnum.None
        Grid1.SelectionMode = SelectionModeEnum.Row
        Grid1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal

        Grid1.FocusRect = FocusRectEnum.None
        Grid1.HighLight = HighLightEnum.Never
        Grid1.ShowCursor = False

        ' Row selection and no editing make the grid a read-only list; actions come from the
        ' context menu and the key handler.
        Grid1.ContextMenu = Context770

        Grid1.ExtendLastCol = True

        Call xDefineAcessos()

        eBar.Width = 188

        ' The group is selected before any removals, so the index refers to the full group list.
        eBar.Groups(8).Select()

        If mTab1 = "AD" Then
            eBar.Groups.Remove(Group1)
        End If


        If mTab2 = "AD" Then
            eBar.Groups.Remove(Group2)
        End If

        If mTab3 = "AD" Then
            eBar.Groups.Remove(Group3)
        End If


        ' Group4 and Group5 are tied to the same access flag and go together, as do Group8 and
        ' Group9 below.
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

        ' mPointer 0 tells Show_Data to choose its own start position; mSeq 1 selects the first
        ' index order and "All" applies no type filter.
        mPointer = 0
        mSeq = 1
        mCPFiltro = "All"

        ''---> C/pl
        Me.MaximizeBox = True
        Me.WindowState = FormWindowState.Maximized

        Me.StatusBar1.BringToFront()

        Call Me.Refresh()

        ' Grid1_SizeChanged only queries the table once this flag is True, so a resize before this
        ' line does not fill the grid. mSoPorPagar "Todas" falls into the else branches of the
        ' filter code, meaning no paid/unpaid condition.
        mLoaded = True
        mSoPorPagar = "Todas"
    End Sub

    Private Sub Grid1_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid1.SizeChanged

        If mLoaded = True Then
            'Calcula quantas linhas pode colocar dentro do grid
            If Grid1.Rows.Count > 1 Then
                ' Computes how many rows fit, using the height of the first data row plus 0.2.
                ' Example: height 400 and row height 20 give CInt(400 / 20.2) = 20, minus 1 = 19
                ' rows.
                NumRows = CInt(Me.Grid1.Height / (Grid1.Rows(1).HeightDisplay + 0.2)) - 1
                Dim dummy
                dummy = Me.Grid1.Height - NumRows * (Grid1.Rows(1).HeightDisplay + 0.2)
                ' The leftover height (400 - 19 * 20.2 = 16.2 in the example) goes to the header
                ' row, so the rows fill the grid exactly.
                Grid1.Rows(0).HeightDisplay = dummy
            Else
                ' Without a data row to measure, the page size comes from the fixed factor
                ' instead.
                NumRows = Me.Grid1.Height / mGridFactor
            End If
            Call Show_Data()
        End If

    End Sub

    Private Sub Show_Data()
        Dim dummy


        ' The payments table is opened read-write because each displayed record gets its P_NAME
        ' field rewritten below.
        dummy = (XUSE(fPCFPay, "RW"))
        Select Case mSeq
            Case 1
                ' mSeq maps to an index: 1 uses PCFPAY2, 2 uses PCFPAY4 and 3 uses PCFPAY1. The
                ' paging routines repeat this same mapping.
                Call sx_SetOrder(sx_TagArea("PCFPAY2"))
            Case 2
                Call sx_SetOrder(sx_TagArea("PCFPAY4"))
            Case 3
                Call sx_SetOrder(sx_TagArea("PCFPAY1"))
        End Select

        Dim mSoPP

        ' "#" is the not-equal operator in these filter expressions: "Sim" keeps rows with a
        ' balance left, "Não" keeps fully paid rows, and any other value adds no condition.
        If mSoPorPagar = "Sim" Then
            mSoPP = "(P_TOTAL - P_PAID # 0)"
        ElseIf mSoPorPagar = "Não" Then
            mSoPP = "(P_TOTAL - P_PAID = 0)"
        Else
            mSoPP = ""
        End If

        Dim SFor
        SFor = (XUSE(fPCFFor, "SHARE"))
        Call sx_SetOrder(sx_TagArea("PCFFOR1"))
        ' Makes the payments table current again after the supplier table was opened, so the query
        ' and the moves below apply to payments.
        Call sx_Select(dummy)

        Dim mtp
        If mCPFiltro = "All" Then
            mSoPP = mSoPP
            mtp = ""
            Call sx_Query(mSoPP)
        ElseIf mCPFiltro = "F" Then
            If Trim(mSoPP) = "" Then
                mSoPP = "P_TYPE = 'F'"
            Else
                mSoPP = mSoPP & ".AND. (P_TYPE = 'F')"
            End If
            mtp = "F"
            Call sx_Query(mSoPP)
        ElseIf mCPFiltro = "D" Then
            If Trim(mSoPP) = "" Then
                mSoPP = "P_TYPE = 'D'"
            Else
                mSoPP = mSoPP & ".AND. (P_TYPE = 'D')"
            End If
            mtp = "D"
            Call sx_Query(mSoPP)
        ElseIf mCPFiltro = "L" Then
            If Trim(mSoPP) = "" Then
                mSoPP = "P_TYPE = 'L'"
            Else
                mSoPP = mSoPP & ".AND. (P_TYPE = 'L')"
            End If
            mtp = "L"
            Call sx_Query(mSoPP)
        End If

        TotRec = sx_RecCount()
        ' Clears the previous page before rows are re-added; if the query matches nothing, only
        ' the header stays.
        Grid1.Rows.Count = 1

        If TotRec > 0 Then

            Dim mFornecedor, mNome
            Dim I As Integer

            ' When mPointer is 0, the start record depends on the sort order. The start is stored
            ' in mPointer so that paging continues from it.
            If mPointer = 0 Then
                If mSeq = 1 Then
                    Call sx_SetOrder(sx_TagArea("PCFPAY2"))
                    If mSoPorPagar = "Sim" Then
                        Call sx_GoTop()
                    ElseIf mSoPorPagar = "Não" Then
                        Call sx_GoBottom()
                        ' Steps back NumRows - 16 records from the end. For example, with NumRows
                        ' 19 it steps back 3; when NumRows is 16 or less, the loop does not run
                        ' and the start stays on the last record.
                        For I = 1 To NumRows - 16
                            sx_Skip(-1)
                        Next I
                    Else
                        Call sx_GoBottom()
                        For I = 1 To NumRows - 16
                            sx_Skip(-1)
                        Next I

                    End If
                    mPointer = sx_RecNo()
                    VScroll1.Value = VScroll1.Maximum
                ElseIf mSeq = 2 Then
                    If mCPFiltro = "All" Then
                        Call sx_GoTop()
                        mPointer = sx_RecNo()
                    Else
                        ' With a type filter, the start is found by seeking the type letter on
                        ' PCFPAY3. The order is then switched back to the one for this mSeq, so
                        ' later moves follow that order.
                        Call sx_SetOrder(sx_TagArea("PCFPAY3"))
                        Call sx_Seek(mtp)
                        mPointer = sx_RecNo()
                        Call sx_SetOrder(sx_TagArea("PCFPAY4"))
                    End If
                    VScroll1.Value = VScroll1.Minimum
                ElseIf mSeq = 3 Then
                    If mCPFiltro = "All" Then
                        Call sx_GoTop()
                        mPointer = sx_RecNo()
                    Else
                        Call sx_SetOrder(sx_TagArea("PCFPAY3"))
                        Call sx_Seek(mtp)
                        mPointer = sx_RecNo()
                        Call sx_SetOrder(sx_TagArea("PCFPAY1"))
                    End If
                    VScroll1.Value = VScroll1.Minimum
                End If
            Else
                ' Otherwise the page starts at the saved record number.
                Call sx_Go(mPointer)
            End If

            I = 1
            ' Fills at most NumRows lines, or fewer if the end of the query comes first.
            Do While sx_Eof() = 0 And I <= NumRows

                mFornecedor = sx_GetString("P_ACCOUNT")
                mNome = sx_GetString("P_NAME")
                Call sx_Select(SFor)
                ' Looks up the supplier by account. If the supplier is found, its F_NAME replaces
                ' the payment's own name.
                Call sx_Seek(mFornecedor)
                If sx_Eof() = 0 Then
                    mNome = sx_GetString("F_NAME")
                End If
                ' Switches back to payments before the lock and write, so they apply to the
                ' payment record, not the supplier.
                Call sx_Select(dummy)
                'rem Acerto um pagamento com o nome e guardo
                Call sx_Rlock(sx_RecNo())
                ' The name shown is also written back to the payment record and committed, so
                ' displaying a page changes the stored data.
                Call sx_PutString("P_NAME", mNome)
                Call sx_Commit()

                Dim mLine As String

                ' The leading tab leaves the first column empty. The last column holds the record
                ' number, so each grid row can be traced back to its record.
                mLine = vbTab
                mLine = mLine & sx_GetString("P_TYPE") & vbTab
                mLine = mLine & sx_GetString("P_METHOD") & vbTab
                mLine = mLine & mFornecedor & vbTab
                mLine = mLine & xx_GetDateString("P_SCHED_DT") & vbTab
                mLine = mLine & sx_GetString("P_DOCUM") & vbTab
                mLine = mLine & mNome & vbTab
                mLine = mLine & sx_GetDouble("P_TOTAL") & vbTab
                mLine = mLine & sx_GetDouble("P_PAID") & vbTab
                ' The balance column is P_TOTAL minus P_PAID, the same difference the "Sim"/"Não"
                ' filter tests.
                mLine = mLine & sx_GetDouble("P_TOTAL") - sx_GetDouble("P_PAID") & vbTab
                mLine = mLine & Space(1) & vbTab
                mLine = mLine & sx_RecNo()
                Call Grid1.AddItem(mLine)

                Grid1.Rows(I).HeightDisplay = mRowHeight

                Call sx_Skip(1)
                I = I + 1

            Loop

        End If

        ' Every table is closed here, so each later event must reopen through XUSE.
        Call sx_CloseAll()

        Call Grid1.Focus()

    End Sub

    ''' <summary>
    ''' Builds the same filter expression as Show_Data, for the paging routines. Example: "Sim" with
    ''' type "D" gives "(P_TOTAL - P_PAID # 0).AND. (P_TYPE = 'D')".
    ''' </summary>
    Private Function xFiltroPP() As String
        Dim mSoPP As String
        If mSoPorPagar = "Sim" Then
            mSoPP = "(P_TOTAL - P_PAID # 0)"
        ElseIf mSoPorPagar = "Não" Then
            mSoPP = "(P_TOTAL - P_PAID = 0)"
        Else
            mSoPP = ""
        End If
        If mCPFiltro = "F" Or mCPFiltro = "D" Or mCPFiltro = "L" Then
            If Trim(mSoPP) = "" Then
                mSoPP = "P_TYPE = '" & mCPFiltro & "'"
            Else
                mSoPP = mSoPP & ".AND. (P_TYPE = '" & mCPFiltro & "')"
            End If
        End If
        Return mSoPP
    End Function

    Private Sub Page_Down()

        Me.Cursor = Cursors.WaitCursor

        Dim dummy
        dummy = XUSE(fPCFPay, "SHARE")
        Dim mSoPP
        mSoPP = xFiltroPP()
        Dim I
        Select Case mSeq
            Case 1
                Call sx_SetOrder(sx_TagArea("PCFPAY2"))
            Case 2
                Call sx_SetOrder(sx_TagArea("PCFPAY4"))
            Case 3
                Call sx_SetOrder(sx_TagArea("PCFPAY1"))
        End Select
        ' The paging routines query and move in the same order and filter as Show_Data, so record
        ' steps match what is on screen.
        Call sx_Query(mSoPP)

        Call sx_Go(mPointer)

        ' Moves one full page (NumRows records) forward from the current page start.
        For I = 1 To NumRows
            Call sx_Skip(1)
        Next I

        ' If the move runs past the end, mPointer is kept and the same page stays on screen, with
        ' a message.
        If Not sx_Eof() Then
            mPointer = sx_RecNo()
            Call sx_Close()
            Me.Cursor = Cursors.Default
            Call Show_Data()
            Exit Sub
        Else
            Call sx_Close()
            Me.Cursor = Cursors.Default
            MsgBox(xLang("Fim do ficheiro", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "Dranovik 2000")
            Exit Sub
        End If

    End Sub

    Private Sub Page_Up()

        Me.Cursor = Cursors.WaitCursor

        Dim dummy
        dummy = XUSE(fPCFPay, "SHARE")
        Dim mSoPP
        mSoPP = xFiltroPP()
        Dim I
        Select Case mSeq
            Case 1
                Call sx_SetOrder(sx_TagArea("PCFPAY2"))
            Case 2
                Call sx_SetOrder(sx_TagArea("PCFPAY4"))
            Case 3
                Call sx_SetOrder(sx_TagArea("PCFPAY1"))
        End Select
        Call sx_Query(mSoPP)

        Call sx_Go(mPointer)

        ' Moves one full page back from the current page start.
        For I = 1 To NumRows
            Call sx_Skip(-1)
        Next I

        If Not sx_Bof() Then
            mPointer = sx_RecNo()
            Call sx_Close()
            Call Show_Data()
            Me.Cursor = Cursors.Default
            Exit Sub
        Else
            ' When fewer than a page of records lie above the start, the view snaps to the first
            ' record. The message only appears when the page already starts there.
            If (mPointer <> sx_RecNo()) Then
                Call sx_GoTop()
                mPointer = sx_RecNo()
                Call sx_Close()
                Call Show_Data()
            Else
                Call sx_Close()
                MsgBox(xLang("Inicio do ficheiro", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "Dranovik 2000")
            End If
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

    End Sub

    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        Call Show_Data()
    End Sub


    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        Dim dummy
        ' Scales the scroll value to a record offset from the top. Example: NewValue 45 and TotRec
        ' 910 give Int(45 * 910 / 91) - 1 = 449 records to skip.
        dummy = Int(e.NewValue * TotRec / (2000 - 1909)) - 1
        Dim apdummy
        apdummy = XUSE(fPCFPay, "SHARE")
        Select Case mSeq
            Case 1
                Call sx_SetOrder(sx_TagArea("PCFPAY2"))
            Case 2
                Call sx_SetOrder(sx_TagArea("PCFPAY4"))
            Case 3
                Call sx_SetOrder(sx_TagArea("PCFPAY1"))
        End Select
        Call sx_Query(xFiltroPP())
        Call sx_GoTop()
        Call sx_Skip(dummy)
        mPointer = sx_RecNo()
        Dim mValue
        ' The tooltip shows the sort-key value of the record reached, so the user can see where
        ' the scroll lands.
        Select Case mSeq
            Case 1
                mValue = xx_GetDateString("P_VENC_DT")
            Case 2
                mValue = sx_GetString("P_DOCUM")
            Case 3
                mValue = sx_GetString("P_ACCOUNT")
        End Select
        ToolTip1.SetToolTip(VScroll1, mValue)
        Call sx_Close()
        Call Show_Data()

    End Sub

    Private Sub Grid1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown

        If e.KeyCode = System.Windows.Forms.Keys.PageUp Then
            Call Page_Up()
        ElseIf e.KeyCode = System.Windows.Forms.Keys.PageDown Then
            Call Page_Down()
        ElseIf e.KeyCode = System.Windows.Forms.Keys.Up Then
            ' Up on the top visible row wraps to the bottom row. Paging between pages is only done
            ' with PageUp and PageDown.
            If Me.Grid1.Row = Me.Grid1.TopRow Then
                Grid1.Row = Grid1.BottomRow
            End If
        ElseIf e.KeyCode = System.Windows.Forms.Keys.Down Then
            If Me.Grid1.Row = Me.Grid1.BottomRow Then
                ' Down on the bottom visible row sets the row to 0, the header row.
                Grid1.Row = 0
            End If
        Else
            ' Alt+F, Alt+E and Alt+P each open another list form modally and dispose this one when
            ' that form closes.
            If e.Alt And e.KeyCode = System.Windows.Forms.Keys.F Then
                ' This form is disposed once the other list, opened modally, closes (Mono).
                Dim _PCF280_Lista As New PCF280_Lista
                _PCF280_Lista.ShowDialog()
                Me.Dispose()
            ElseIf e.Alt And e.KeyCode = System.Windows.Forms.Keys.E Then
                Dim _PCFF80_Lista As New PCFF80_Lista
                _PCFF80_Lista.ShowDialog()
                Me.Dispose()
            ElseIf e.Alt And e.KeyCode = System.Windows.Forms.Keys.C Then
            ElseIf e.Alt And e.KeyCode = System.Windows.Forms.Keys.P Then
                Dim _PCF780_Lista As New PCF780_Lista
                _PCF780_Lista.ShowDialog()
                Me.Dispose()
            End If
        End If

    End Sub

    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Closing is handed to Exit_Query.
        Call Exit_Query()

    End Sub


End Class
