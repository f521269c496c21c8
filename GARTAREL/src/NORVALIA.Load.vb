' Shows the records of the table named by Dranovik1.fNORVALIA one screen page at a time in Grid2
' and lets the user page, search and choose actions from the keyboard. Load resets the shared
' Dranovik1 state (sort order, filter, page pointer) and fills the sType list from a second table.
' The grid is filled by Show_Data, which the SizeChanged handler calls after it works out how many
' rows fit. Page_Down and Page_Up move Dranovik1.mPointerP1, the record number of the first row
' shown, and then redraw. Each routine opens the table itself and closes it before returning, so
' sort order and filter are set again on every call.
Imports Apollo.ApolloAPI
Imports Apollo.ApolloAPISQL
Imports PureComponents.EntrySet
Imports Apollo.Provider
Imports C1.Win.C1FlexGrid
Partial Public Class NORVALIA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' mFilter is shared through Dranovik1, so it is cleared here to keep a filter from carrying
    ''' over to the next time the list is opened.
    ''' </summary>
    Private Sub NORVALIA_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dranovik1.mFilter = ""

    End Sub
    Private Sub NORVALIA_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Order 1 selects the NORVALIA1 index tag in Show_Data and the paging routines.
        Dranovik1.mSeqP = 1
        Dranovik1.mFilter = ""

        Dim xParent = Me.Height, xSon = Me.Width

        ' Size takes width first, so xSon (the width) comes first; an 800x600 form gets a minimum
        ' size of 400x300.
        Me.MinimumSize = New Size(xSon / 2, xParent / 2)
        ' A pointer of 0 tells Show_Data to start at the first record rather than at a saved
        ' record number.
        Dranovik1.mPointerP1 = 0
        Dranovik1.mCallFrom = "C"

        ' Only the header row is kept; data rows are added later by Show_Data.
        Grid2.Rows.Count = 1
        Grid2.AllowEditing = False
        Grid2.ExtendLastCol = True

        Grid2.AllowSorting = AllowSortingEnum.None
        Grid2.SelectionMode = SelectionModeEnum.Row
        Grid2.FocusRect = FocusRectEnum.None
        Grid2.HighLight = HighLightEnum.Never
        Grid2.ShowCursor = False
        Grid2.ContextMenuStrip = ContextMenuStrip1
        Me.Grid2.ExtendLastCol = True
        ' In the "Limitado" mode most menu entries and print options are switched off, leaving
        ' only a few entries and the address print available.
        If Dranovik1.mOperType = "Limitado" Then
            Me.ContextMenuStrip1.Items.Item(0).Enabled = False
            Me.ContextMenuStrip1.Items.Item(1).Enabled = False
            Me.ContextMenuStrip1.Items.Item(3).Enabled = False
            Me.ContextMenuStrip1.Items.Item(4).Enabled = False
            Me.ContextMenuStrip1.Items.Item(5).Enabled = False
            Me.ContextMenuStrip1.Items.Item(7).Enabled = True
            Me.mxPrintLista.Enabled = False
            Me.mxPrintContactos.Enabled = False
            Me.mxPrintFicha.Enabled = False
            Me.mxPrintEtiquetas.Enabled = False
            Me.mxPrintAddress.Enabled = True
            Me.ContextMenuStrip1.Items.Item(9).Enabled = False
            Me.ContextMenuStrip1.Items.Item(10).Enabled = False
            Me.ContextMenuStrip1.Items.Item(11).Enabled = True
            Me.ContextMenuStrip1.Items.Item(12).Enabled = False
            Me.ContextMenuStrip1.Items.Item(14).Enabled = True
            Me.ContextMenuStrip1.Items.Item(15).Enabled = True
            Me.ContextMenuStrip1.Items.Item(17).Enabled = False
            Me.ContextMenuStrip1.Items.Item(18).Enabled = False
            Me.ContextMenuStrip1.Items.Item(19).Enabled = False
            Me.ContextMenuStrip1.Items.Item(20).Enabled = False
            Me.ContextMenuStrip1.Items.Item(21).Enabled = False
            Me.ContextMenuStrip1.Items.Item(7).Enabled = True
        End If
        ' Opens the type table in shared mode and copies each record's code and name into a
        ' two-column row of sType, then closes it.
        DranovikX.XUSE(Dranovik1.fPCFTIP, "SHARE")
        sType.AllHeaderCaptions = "Cod;Tipo"
        Dim n = sx_RecCount()
        ' MaxVisible is set to the record count, so every type fits without scrolling when the
        ' list opens.
        sType.MaxVisible = n
        sx_GoTop()
        Dim xx
        xx = 0
        While sx_Eof() = 0
            sType.AddRow()
            sType.ItemText(xx, 0) = sx_GetString("T_CODE")
            sType.ItemText(xx, 1) = sx_GetString("T_NAME")
            xx = xx + 1
            sx_Skip(1)
        End While
        sx_Close()
        ' Load never calls Show_Data itself; the grid is first filled from Grid2_SizeChanged.
        Me.WindowState = FormWindowState.Maximized

    End Sub
    ''' <summary>
    ''' Works out how many data rows fit in the grid and stores the count in Dranovik1.xNumRows,
    ''' which sets the page size for Show_Data and the paging routines.
    ''' </summary>
    Private Sub Grid2_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.SizeChanged
        Dim wy
        If Grid2.Rows.Count > 1 Then
            ' The 0.2 is added to each measured row height. For a 400-high grid with rows 19.8
            ' high: 400 / 20 = 20, minus 1 leaves 19 data rows.
            Dranovik1.xNumRows = CInt(Grid2.Height / (Grid2.Rows(1).HeightDisplay + 0.2)) - 1
            wy = Grid2.Height - (Dranovik1.xNumRows * (Grid2.Rows(1).HeightDisplay + 0.2))
            wy = Grid2.Height - (Dranovik1.xNumRows * (Grid2.Rows(1).HeightDisplay + 0.2))
            ' The leftover height goes to the header row, so the rows fill the grid exactly. In
            ' the example, 400 - 19 * 20 = 20.
            Grid2.Rows(0).HeightDisplay = wy
        Else
            ' With no data row to measure, mGridFactor is used as the row height. A height of 400
            ' with a factor of 20 gives 19 rows.
            Dranovik1.xNumRows = CInt(Grid2.Height / Dranovik1.mGridFactor) - 1
        End If
        ' The page is rebuilt on every resize, so the number of rows shown follows the new
        ' xNumRows.
        Show_Data()
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from the page that starts at Dranovik1.mPointerP1, in the order picked by
    ''' mSeqP and limited by mFilter.
    ''' </summary>
    Private Sub Show_Data()
        DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
        Select Case Dranovik1.mSeqP

            Case 1
                sx_SetOrder(sx_TagArea("NORVALIA1"))
            Case 2
                sx_SetOrder(sx_TagArea("NORVALIA2"))
            Case 3
                sx_SetOrder(sx_TagArea("NORVALIA3"))
        End Select

        Dim var1
        ' A filter that is only blanks counts as no filter, so no query is run.
        If Trim(Dranovik1.mFilter) <> "" Then
            var1 = Dranovik1.mFilter
        Else
            var1 = ""
        End If
        If var1 <> "" Then
            sx_Query(var1)
            sx_GoTop()
        End If
        ' TotRec is read after the query, so it counts only the records that pass the filter.
        Dranovik1.TotRec = sx_RecCount()

        ' Column 1 receives C_STATUS and is centred.
        Grid2.Cols(1).ImageAlign = C1.Win.C1FlexGrid.ImageAlignEnum.CenterCenter
        Grid2.Rows.Count = 1

        ' With no records, the grid is left with only its header row.
        If Dranovik1.TotRec > 0 Then
            Dim IndX As Integer, cString As String
            IndX = 1

            If Dranovik1.mPointerP1 = 0 Then
                sx_GoTop()
            Else
                sx_Go(Dranovik1.mPointerP1)
            End If
            ' The record the cursor lands on becomes the saved page start that Page_Down and
            ' Page_Up move from.
            Dranovik1.mPointerP1 = sx_RecNo()
            ' Stops at the end of the records or after xNumRows rows, whichever comes first.
            While sx_Eof() = 0 And IndX <= Dranovik1.xNumRows
                ' The leading tab leaves grid column 0 empty; AddItem splits the string on tabs,
                ' one field per column.
                cString = Chr(9)


                cString = cString & sx_GetString("C_STATUS") & Chr(9)
                cString = cString & sx_GetString("C_NAME") & Chr(9)
                cString = cString & sx_GetString("C_CLIENT") & Chr(9)
                cString = cString & sx_GetString("C_PHONE1") & Chr(9)
                cString = cString & sx_GetString("C_SIN") & Chr(9)
                cString = cString & sx_GetString("C_TYPE") & Chr(9)
                cString = cString & sx_GetString("C_CLASS") & Chr(9)
                cString = cString & sx_GetString("C_GRUPO") & Chr(9)
                cString = cString & sx_GetString("C_CONTACT") & Chr(9)
                cString = cString & sx_GetString("C_REGION") & Chr(9)
                ' Both credit amounts are formatted with group separators and two decimals, such
                ' as 1,234,567.80.
                cString = cString & Format(sx_GetDouble("C_PLAFOND"), "##,###,##0.00") & Chr(9)
                cString = cString & Format(sx_GetDouble("C_PLAF_INT"), "##,###,##0.00") & Chr(9)
                cString = cString & sx_GetString("C_VEND") & Chr(9)

                ' The record number goes in the last column with no tab after it, linking each row
                ' back to its record.
                cString = cString & sx_RecNo()
                Grid2.AddItem(cString)
                Grid2.Rows(IndX).HeightDisplay = Dranovik1.mRowHeight
                sx_Skip(1)
                IndX = IndX + 1
            End While
        End If
        ' The table is closed after each page, which is why the paging routines must open it and
        ' apply the order and filter again.
        sx_Close()
        Grid2.Focus()
    End Sub

    ''' <summary>
    ''' Moves the page start forward by one page. At the end of the records it keeps the current
    ''' page and shows a message in the user's language.
    ''' </summary>
    Private Sub Page_Down()
        Cursor = Cursors.WaitCursor
        DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
        Select Case Dranovik1.mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("NORVALIA1"))
            Case 2
                sx_SetOrder(sx_TagArea("NORVALIA2"))
            Case 3
                sx_SetOrder(sx_TagArea("NORVALIA3"))
        End Select

        ' The filter is applied again so that skipping moves only through the records Show_Data
        ' shows.
        If Trim(Dranovik1.mFilter) <> "" Then
            Dim var1 = sx_Query(Dranovik1.mFilter)
        End If
        sx_Go(Dranovik1.mPointerP1)
        ' From a page start at record 101 with 19 rows per page, this lands on the first record
        ' after the visible page.
        sx_Skip(Dranovik1.xNumRows)
        If Not sx_Eof() Then
            Dranovik1.mPointerP1 = sx_RecNo()
            ' The table is closed before Show_Data, which opens it again for itself.
            sx_Close()
            Show_Data()
            Cursor = Cursors.Default
            Exit Sub
        End If
        sx_Close()
        Cursor = Cursors.Default
        MsgBox(Dranovik1.xLang("Fim do ficheiro", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "Dranovik 2000")
    End Sub
    ''' <summary>
    ''' Moves back by one page. If the backward skip reaches the beginning, the pointer is left as
    ''' it was and a message is shown instead.
    ''' </summary>
    Private Sub Page_Up()
        Cursor = Cursors.WaitCursor
        DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
        Select Case Dranovik1.mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("NORVALIA1"))
            Case 2
                sx_SetOrder(sx_TagArea("NORVALIA2"))
            Case 3
                sx_SetOrder(sx_TagArea("NORVALIA3"))
        End Select
        If Trim(Dranovik1.mFilter) <> "" Then
            sx_Query(Dranovik1.mFilter)
        End If
        sx_Go(Dranovik1.mPointerP1)
        ' Fewer than xNumRows records before the current page also reaches the beginning, so that
        ' case shows the message too.
        sx_Skip(-Dranovik1.xNumRows)
        If Not sx_Bof() Then
            Dranovik1.mPointerP1 = sx_RecNo()
            sx_Close()
            Show_Data()
            Cursor = Cursors.Default
            Exit Sub
        End If
        sx_Close()
        Cursor = Cursors.Default
        MsgBox(Dranovik1.xLang("Inicio do ficheiro", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "Dranovik 2000")
    End Sub
    ''' <summary>
    ''' Handles the list's keyboard commands. Action letters arm a function and highlight the
    ''' selection; Enter then carries it out; Escape first disarms the function and, on a second
    ''' press, closes the form.
    ''' </summary>
    Private Sub Grid2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid2.KeyPress
        Dim KeyAsc As Short
        ' Escape and Enter can be compared with Keys values because those members equal the
        ' character codes 27 and 13.
        KeyAsc = Asc(e.KeyChar)
        Select Case KeyAsc
            Case Keys.Escape
                ' The first Escape only drops the highlight and the armed function. Escape with
                ' nothing armed clears the filter and disposes of the form.
                If Dranovik1.mGridActive = True Then
                    Dranovik1.mGridActive = False
                    grid2.FocusRect = FocusRectEnum.None
                    grid2.HighLight = HighLightEnum.Never
                    Grid2.Styles.Focus.BackColor = System.Drawing.Color.LightGoldenrodYellow
                Else
                    Dranovik1.mFilter = ""
                    Me.Dispose()
                    Exit Sub
                End If
            Case Else
                If e.KeyChar = "/" Then
                    ' "/" opens the context menu at a fixed point on the form, whatever row is
                    ' selected.
                    Me.ContextMenuStrip1.Show(Me, New System.Drawing.Point(550, 300))
                    Exit Sub
                ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then
                    ' "A" opens NORVALIA_Novo as a modal dialog.
                    Dim p As New NORVALIA_Novo
                    p.ShowDialog()
                    Exit Sub
                ElseIf e.KeyChar = "V" Or e.KeyChar = "v" Then
                    ' Each action letter below sets the highlight, stores its action name in
                    ' mFunction and sets mGridActive. Nothing runs until Enter is pressed.
                    Grid2.HighLight = HighLightEnum.WithFocus
                    Grid2.FocusRect = FocusRectEnum.Solid
                    Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
                    Dranovik1.mFunction = "View"
                    Dranovik1.mGridActive = True
                    Exit Sub
                ElseIf e.KeyChar = "E" Or e.KeyChar = "e" Then
                    Grid2.HighLight = HighLightEnum.WithFocus
                    Grid2.FocusRect = FocusRectEnum.Solid
                    Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
                    Dranovik1.mFunction = "Orders"
                    Dranovik1.mGridActive = True
                    Exit Sub

                ElseIf e.KeyChar = "F" Or e.KeyChar = "f" Then
                    Grid2.HighLight = HighLightEnum.WithFocus
                    Grid2.FocusRect = FocusRectEnum.Solid
                    Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
                    Dranovik1.mFunction = "Invoices"
                    Dranovik1.mGridActive = True
                    Exit Sub

                ElseIf e.KeyChar = "T" Or e.KeyChar = "t" Then
                    Grid2.HighLight = HighLightEnum.WithFocus
                    Grid2.FocusRect = FocusRectEnum.Solid
                    Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
                    Dranovik1.mFunction = "Trans"
                    Dranovik1.mGridActive = True
                    Exit Sub
                ElseIf e.KeyChar = "I" Or e.KeyChar = "i" Then
                    Grid2.HighLight = HighLightEnum.WithFocus
                    Grid2.FocusRect = FocusRectEnum.Solid
                    Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
                    Dranovik1.mFunction = "Print"
                    Dranovik1.mGridActive = True
                    Exit Sub
                ElseIf e.KeyChar = "G" Or e.KeyChar = "g" Then
                    Grid2.HighLight = HighLightEnum.WithFocus
                    Grid2.FocusRect = FocusRectEnum.Solid
                    Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
                    Dranovik1.mFunction = "Generic"
                    Dranovik1.mGridActive = True
                    Exit Sub

                ElseIf e.KeyChar = "S" Or e.KeyChar = "s" Then
                    Grid2.HighLight = HighLightEnum.WithFocus
                    Grid2.FocusRect = FocusRectEnum.Solid
                    Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
                    Dranovik1.mFunction = "Account"
                    Dranovik1.mGridActive = True
                    Exit Sub
                ElseIf e.KeyChar = "M" Or e.KeyChar = "m" Then
                    Grid2.HighLight = HighLightEnum.WithFocus
                    Grid2.FocusRect = FocusRectEnum.Solid
                    Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
                    Dranovik1.mFunction = "Memorize"
                    Dranovik1.mGridActive = True
                    Exit Sub
                ElseIf e.KeyChar = "Z" Or e.KeyChar = "z" Then
                    Grid2.HighLight = HighLightEnum.WithFocus
                    Grid2.FocusRect = FocusRectEnum.Solid
                    Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
                    Dranovik1.mFunction = "Memorize"
                    Dranovik1.mGridActive = True
                    Exit Sub
                ElseIf e.KeyChar = "O" Or e.KeyChar = "o" Then
                    Grid2.HighLight = HighLightEnum.WithFocus
                    Grid2.FocusRect = FocusRectEnum.Solid
                    Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
                    Dranovik1.mFunction = "Vendas"
                    Dranovik1.mGridActive = True
                    Exit Sub
                ElseIf e.KeyChar = "Q" Or e.KeyChar = "q" Then
                    Grid2.HighLight = HighLightEnum.WithFocus
                    Grid2.FocusRect = FocusRectEnum.Solid
                    Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
                    Dranovik1.mFunction = "Address"
                    Dranovik1.mGridActive = True
                    Exit Sub
                ElseIf e.KeyChar = "D" Or e.KeyChar = "d" Then
                    Grid2.HighLight = HighLightEnum.WithFocus
                    Grid2.FocusRect = FocusRectEnum.Solid
                    Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
                    Dranovik1.mFunction = "Descontos"
                    Dranovik1.mGridActive = True
                    Exit Sub
                ElseIf e.KeyChar = "D" Or e.KeyChar = "d" Then
                    xDescobre()
                    Exit Sub
                ElseIf e.KeyChar = "C" Or e.KeyChar = "c" Then
                    ' C, N and R set the search key in mFindInd before xPesquisa runs.
                    Dranovik1.mFindInd = "Cod"
                    xPesquisa()
                    Exit Sub
                ElseIf e.KeyChar = "N" Or e.KeyChar = "n" Then
                    Dranovik1.mFindInd = "Nom"
                    xPesquisa()
                    Exit Sub

                ElseIf e.KeyChar = "R" Or e.KeyChar = "r" Then
                    Dranovik1.mFindInd = "Nif"
                    xPesquisa()
                    Exit Sub

                End If
                ' Every letter handled above exits first, so only other keys get here. Enter does
                ' something only while a function is armed.
                If KeyAsc = Keys.Enter Then
                    If Dranovik1.mGridActive = True Then
                        xDecideWhatToDo()
                    End If
                End If
        End Select
    End Sub

End Class
