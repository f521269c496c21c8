' Shows the supplier table one screen page at a time in Grid2 and routes keyboard, toolbar and
' context-menu commands on it. Four shared values drive every redraw: mSeqP picks the index order,
' mFilter holds an optional query, mPointerP1 is the record at the top of the page, and xNumRows
' is the page length. Grid2_SizeChanged derives xNumRows from the grid height and then calls
' Show_Data. Page_Up, Page_Down and xDescobre only move mPointerP1 or settle mFilter and then let
' Show_Data rebuild the rows. Each routine that reads the supplier table opens it, applies order
' and filter, and closes it before returning or handing over to Show_Data.
Partial Public Class PCFFOR

    Inherits System.Windows.Forms.Form
#Region " Código gerado pelo Windows Form Designer "


#End Region

    Private Sub PCFFOR_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Clears the shared filter so the next opening of the list starts unfiltered.
        mFilter = ""

    End Sub

    Private Sub PCFFOR_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Start in the first index order, unfiltered, with the page pointer at 0, which Show_Data
        ' reads as "start at the top".
        mSeqP = 1
        mFilter = ""
        mPointerP1 = 0
        Dim xheigth, xwidth

        Me.MinimumSize = New Size(xheigth / 2, xwidth / 2)
        mCallFrom = "F"

        ' Keeping only row 0 leaves just the header, and Grid2_SizeChanged checks Rows.Count to
        ' decide whether a data row exists to measure.
        Grid2.Rows.Count = 1
        Grid2.ExtendLastCol = True
        Grid2.AllowEditing = False
        Grid2.AllowSorting = 0
        Grid2.SelectionMode = 3
        Grid2.FocusRect = 0
        Grid2.HighLight = 0
        Grid2.ShowCursor = False
        Grid2.ContextMenu = ContextFor
        Grid2.ExtendLastCol = True

        ' A limited operator keeps the same menu with many entries disabled; the numbers are
        ' positions in ContextFor, so reordering its items changes what is blocked.
        If mOperType = "Limitado" Then
            ContextFor.MenuItems(0).Enabled = False
            ContextFor.MenuItems(2).Enabled = False
            ContextFor.MenuItems(3).Enabled = False
            ContextFor.MenuItems(4).Enabled = False
            ContextFor.MenuItems(6).Enabled = True
            ContextFor.MenuItems(6).MenuItems(0).Enabled = False
            ContextFor.MenuItems(6).MenuItems(1).Enabled = False
            ContextFor.MenuItems(6).MenuItems(3).Enabled = False
            ContextFor.MenuItems(6).MenuItems(4).Enabled = True
            ContextFor.MenuItems(8).Enabled = False
            ContextFor.MenuItems(10).Enabled = True
            ContextFor.MenuItems(11).Enabled = True
            ContextFor.MenuItems(12).Enabled = True
            ContextFor.MenuItems(14).Enabled = False
            ContextFor.MenuItems(16).Enabled = False
            ContextFor.MenuItems(17).Enabled = False
        End If

        ' Fills the sType list from the type table, one row per record, with the code in column 0
        ' and the name in column 1; xc first holds the record count and is then reused as the row
        ' index from 0.
        xUSE(fPCFTIP, "SHARE")
        sType.AllHeaderCaptions = "Cod;Tipo"
        Dim xc = sx_RecCount()
        sType.MaxVisible = xc

        sx_GoTop()
        xc = 0
        Do While sx_Eof() = 0
            sType.AddRow()
            sType.ItemText(xc, 0) = sx_GetString("T_CODE")
            sType.ItemText(xc, 1) = sx_GetString("T_NAME")
            xc += 1
            sx_Skip(1)
        Loop
        sx_Close()

        Me.WindowState = FormWindowState.Maximized


    End Sub

    Private Sub Grid2_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.SizeChanged

        ' With a data row present, the page length comes from its height plus 0.2. For example, a
        ' height of 400 and rows of 20 give 400 / 20.2 = 19.8, which CInt rounds to 20, less 1 =
        ' 19 rows, and the leftover 400 - 19 * 20.2 = 16.2 goes to the header row.
        If Grid2.Rows.Count > 1 Then
            xNumRows = CInt(Grid2.Height / (Grid2.Rows(1).HeightDisplay + 0.2)) - 1
            Dim X = Grid2.Height - (xNumRows * (Grid2.Rows(1).HeightDisplay + 0.2))
            Grid2.Rows(0).HeightDisplay = X
        Else
            ' With no data row to measure, the page length comes from dividing by mGridFactor
            ' instead.
            xNumRows = CInt(Grid2.Height / mGridFactor) - 1
        End If
        ' Every resize redraws, so the page length follows the visible grid.
        Show_Data()

    End Sub

    Private Sub miPrintList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintList.Click
        Dim PCFMAP_FOR As New PCFMAP_FOR_Lista_Fornecedores
        PCFMAP_FOR.ShowDialog()

    End Sub


    ''' <summary>
    ''' Rebuilds Grid2 with at most xNumRows records starting at mPointerP1, in the order chosen by
    ''' mSeqP and within mFilter when one is set. An mSeqP outside 1 to 3 sets no order here.
    ''' </summary>
    Private Sub Show_Data()
        Dim xx
        Dim xRecNo As Integer
        xUSE(fPCFFOR, "SHARE")
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFFOR1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFFOR2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFFOR3"))

        End Select
        If Trim(mFilter) <> "" Then
            xx = mFilter
        Else
            xx = ""
        End If

        If xx <> "" Then
            ' The query has to be applied on every open because the table is closed after each
            ' page.
            sx_Query(xx)
            sx_GoTop()
        End If
        TotRec = sx_RecCount()
        Grid2.Cols(1).ImageAlign = 4

        ' Drops every data row but keeps the header before refilling.
        Grid2.Rows.Count = 1
        If TotRec > 0 Then
            Dim xslice As String
            xRecNo = 1
            If mPointerP1 = 0 Then
                sx_GoTop()
            Else
                sx_Go(mPointerP1)
            End If
            ' Turns a pointer of 0 into the real record number of the first row, so paging always
            ' starts from an actual record.
            mPointerP1 = sx_RecNo()
            Do While sx_Eof() = 0 And xRecNo <= xNumRows
                ' Each row starts with a tab, so the first grid column stays empty and the fields
                ' begin in column 1; the record number is appended last, so the final column
                ' identifies the record behind the row.
                xslice = Chr(9)
                xslice = xslice + sx_GetString("F_STATUS") + Chr(9)
                xslice = xslice + sx_GetString("F_NAME") + Chr(9)
                xslice = xslice + sx_GetString("F_SUPPLIER") + Chr(9)
                xslice = xslice + sx_GetString("F_PHONE1") + Chr(9)
                xslice = xslice + sx_GetString("F_SIN") + Chr(9)
                xslice = xslice + sx_GetString("F_TYPE") + Chr(9)
                xslice = xslice + sx_GetString("F_CLASS") + Chr(9)
                xslice = xslice + sx_GetString("F_CONTACT") + Chr(9)
                xslice = xslice + sx_GetString("F_REGION") + Chr(9)
                ' F_PLAFOND gets digit grouping and two decimals; with a comma as group separator,
                ' 1234567.5 becomes 1,234,567.50.
                xslice = xslice + Format(sx_GetDouble("F_PLAFOND"), "##,###,##0.00") + Chr(9)
                xslice = xslice + sx_GetString("F_VEND") + Chr(9)
                xslice = xslice & sx_RecNo()
                Grid2.AddItem(xslice)
                Grid2.Rows(xRecNo).HeightDisplay = mRowHeight
                xRecNo = xRecNo + 1
                sx_Skip(1)
            Loop
        End If

        sx_Close()
        Grid2.Focus()

    End Sub

    ''' <summary>
    ''' Advances one page. From the current top record it skips xNumRows records; with 19 rows per
    ''' page that is the 20th record from the top in the current order, the one after the last row
    ''' shown. The first branch stores it as the new top and lets Show_Data redraw; the other leaves
    ''' mPointerP1 as it was and shows the end-of-file notice. The table is closed before Show_Data
    ''' because Show_Data opens it again.
    ''' </summary>
    Private Sub Page_Down()
        Dim xx
        Me.Cursor = Cursors.WaitCursor
        xUSE(fPCFFOR, "SHARE")
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFFOR1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFFOR2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFFOR3"))
        End Select
        If Trim(mFilter) <> "" Then
            xx = sx_Query(mFilter)
        End If
        With Grid2
            sx_Go(mPointerP1)
            sx_Skip(xNumRows)
            If Not sx_Eof() Then
                mPointerP1 = sx_RecNo()
                sx_Close()
                Show_Data()
                Me.Cursor = Cursors.Default
            Else
                sx_Close()
                Me.Cursor = Cursors.Default
                MsgBox(xLang("Fim do ficheiro", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "Dranovik 2000")
            End If
        End With

    End Sub

    ''' <summary>
    ''' Goes back one page by skipping xNumRows records backwards from the current top. The first
    ''' branch makes the landing record the new top and redraws; the other leaves mPointerP1
    ''' unchanged and shows the beginning-of-file notice. As in Page_Down, the table is closed
    ''' before Show_Data reopens it.
    ''' </summary>
    Private Sub Page_Up()
        Me.Cursor = Cursors.WaitCursor
        xUSE(fPCFFOR, "SHARE")
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFFOR1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFFOR2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFFOR3"))
        End Select
        If Trim(mFilter) <> "" Then
            sx_Query(mFilter)
        End If


        sx_Go(mPointerP1)
        sx_Skip(-xNumRows)

        If Not sx_Bof() Then
            mPointerP1 = sx_RecNo()
            sx_Close()
            Show_Data()
            Me.Cursor = Cursors.Default
        Else
            sx_Close()
            Me.Cursor = Cursors.Default
            MsgBox(xLang("Inicio do ficheiro", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "Dranovik 2000")
        End If
    End Sub

    ''' <summary>
    ''' Retorna clears the filter and closes the form, Pg Up and Pg Dn page the grid, and any other
    ''' key goes to xToolBar1Click together with the context menu and this form.
    ''' </summary>
    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs)
        If e.Tool.Key = "Retorna" Then
            mFilter = ""
            Me.Dispose()
        ElseIf e.Tool.Key = "Pg Up" Then
            Page_Up()
        ElseIf e.Tool.Key = "Pg Dn" Then
            Page_Down()
        Else
            xToolBar1Click(Toolbar1, e.Tool.Key, ContextFor, Me)
        End If

    End Sub


    ''' <summary>
    ''' Single-key commands on the grid. Letters such as V, E, F or D do not act at once: they store
    ''' the wanted action in mFunction and switch the grid to a highlighted selection look, and
    ''' Enter later runs xDecideWhatToDo on the chosen row. C, N and R call xPesquisa with mFindInd
    ''' set to Cod, Nom or Ref.
    ''' </summary>
    Private Sub Grid2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid2.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' Escape works in two stages: first it leaves selection mode and restores the plain look,
        ' and only when no selection is active does it clear the filter and close the form.
        If KeyAscii = Keys.Escape Then
            If mGridActive = True Then
                mGridActive = False
                Grid2.FocusRect = 0
                Grid2.HighLight = 0
                Grid2.Styles.Focus.BackColor = System.Drawing.Color.LightGoldenrodYellow
            Else
                mFilter = ""
                Me.Dispose()
            End If
        ElseIf e.KeyChar = "/" Then
            ' Opens the context menu at a fixed point of the form, not at the cursor.
            ContextFor.Show(Me, New Point(550, 300))
        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then
            Dim PCFFOR_Novo As New PCFFOR_Novo
            PCFFOR_Novo.ShowDialog()
        ElseIf e.KeyChar = "V" Or e.KeyChar = "v" Then
            Grid2.HighLight = 2
            Grid2.FocusRect = 3
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "View"
            mGridActive = True
        ElseIf e.KeyChar = "E" Or e.KeyChar = "e" Then
            Grid2.HighLight = 2
            Grid2.FocusRect = 3
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Orders"
            mGridActive = True
        ElseIf e.KeyChar = "F" Or e.KeyChar = "f" Then
            Grid2.HighLight = 2
            Grid2.FocusRect = 3
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Invoices"
            mGridActive = True
        ElseIf e.KeyChar = "T" Or e.KeyChar = "t" Then
            Grid2.HighLight = 2
            Grid2.FocusRect = 3
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Transactions"
            mGridActive = True
        ElseIf e.KeyChar = "I" Or e.KeyChar = "i" Then
            Grid2.HighLight = 2
            Grid2.FocusRect = 3
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Print"
            mGridActive = True
        ElseIf e.KeyChar = "G" Or e.KeyChar = "g" Then
            Grid2.HighLight = 2
            Grid2.FocusRect = 3
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Generic"
            mGridActive = True
        ElseIf e.KeyChar = "S" Or e.KeyChar = "s" Then
            Grid2.HighLight = 2
            Grid2.FocusRect = 3
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Account"
            mGridActive = True
        ElseIf e.KeyChar = "M" Or e.KeyChar = "m" Then
            Grid2.HighLight = 2
            Grid2.FocusRect = 3
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Memo"
            mGridActive = True
        ElseIf e.KeyChar = "Z" Or e.KeyChar = "z" Then
            Grid2.HighLight = 2
            Grid2.FocusRect = 3
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Memorize"
            mGridActive = True
        ElseIf e.KeyChar = "O" Or e.KeyChar = "o" Then
            Grid2.HighLight = 2
            Grid2.FocusRect = 3
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Vendas"
            mGridActive = True
        ElseIf e.KeyChar = "L" Or e.KeyChar = "l" Then
            Grid2.HighLight = 2
            Grid2.FocusRect = 3
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Address"
            mGridActive = True
        ElseIf e.KeyChar = "C" Or e.KeyChar = "c" Then
            mFindInd = "Cod"
            xPesquisa()
        ElseIf e.KeyChar = "N" Or e.KeyChar = "n" Then
            mFindInd = "Nom"
            xPesquisa()
        ElseIf e.KeyChar = "R" Or e.KeyChar = "r" Then
            mFindInd = "Ref"
            xPesquisa()
        ElseIf e.KeyChar = "D" Or e.KeyChar = "d" Then
            Grid2.HighLight = 2
            Grid2.FocusRect = 3
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Descontos"
            mGridActive = True
        ElseIf e.KeyChar = "D" Or e.KeyChar = "d" Then
            xDescobre()
        ElseIf KeyAscii = Keys.Enter Then
            If mGridActive = True Then
                xDecideWhatToDo()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the search dialog and then reads mFilter. When mFilter is non-empty it is tested
    ''' against the supplier table in PCFFOR2 order. With no match the user is told and the filter
    ''' is cleared, so later redraws are not narrowed to an empty list. With a match the list is
    ''' redrawn filtered, in the order set by mSeqP.
    ''' </summary>
    Function xDescobre()
        mCallFrom = "F"
        Dim NORVALIA_Descobre As New NORVALIA_Descobre
        NORVALIA_Descobre.ShowDialog()

        If mFilter <> "" Then
            xUSE(fPCFFOR, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFOR2"))
            If sx_Query(mFilter) = 0 Then
                sx_Close()
                MsgBox("Nao encontra nenhum nome com essa sequência de caracteres", MsgBoxStyle.Exclamation, )
                mFilter = ""
            Else
                ' Closed before Show_Data, which opens the table itself.
                sx_Close()
                ' the filtered list starts at its top, not at the first record of the page shown before
                mPointerP1 = 0
                Show_Data()
            End If

        End If

    End Function

End Class
