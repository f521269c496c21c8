' Fills Grid1 with one screenful at a time from a temporary indexed table of client records with
' due dates and amounts. On load it configures the grid and navigator, creates and fills the
' temporary file, then draws the first page. Every redraw goes through Show_Data, which starts at
' the record number held in mPointer and reads NumRows rows in the index order chosen by mSeq.
' Page keys, the scroll bar and the sequence menu items only move mPointer or change mSeq before
' calling Show_Data, and resizing recomputes NumRows. Each routine opens its own work areas and
' closes them before Show_Data reopens the file.
Imports System
Imports C1.Win.C1FlexGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinStatusBar
Imports Apollo.ApolloAPI

Partial Public Class PCF590_Lista
    Inherits System.Windows.Forms.Form

    Private Sub PCF590_Lista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mModulo = "PCF590"
        xSetTooltips()
        xProfileUpd()

        ' Leaves only the header row, so Grid1_SizeChanged uses its fixed-height fallback until
        ' data rows exist.
        Grid1.Rows.Count = 1
        Grid1.Rows.MinSize = 21
        StatusBar1.Panels.Item("Version").Text = mVersion
        StatusBar1.Panels.Item("Licence").Text = "Licenciado a: " & Trim$(mCompany)
        StatusBar1.Panels.Item("Copyright").Text = mCopyright

        'GRID 1
        Grid1.AllowEditing = False
        Grid1.AllowSorting = AllowSortingEnum.None
        Grid1.SelectionMode = SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Horizontal
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.HighLight = HighLightEnum.Never
        Grid1.ShowCursor = False
        Grid1.ContextMenu = Context590
        Grid1.ExtendLastCol = True

        'Vai buscar as permissões de acesso
        xDefineAcessos()

        eBar.Width = 188
        ' Group 4 is selected before any groups are removed, so the index refers to the full group
        ' list.
        eBar.Groups(4).Select() 'Abre no Grupo dos Utilitários
        If mTab1 = "AD" Then eBar.Groups.Remove(Group1)
        If mTab2 = "AD" Then eBar.Groups.Remove(Group2)
        If mTab3 = "AD" Then eBar.Groups.Remove(Group3)
        ' In a single-line If, both statements after Then are conditional, so Group4 and Group5
        ' are removed together only when mTab4 is "AD"; the same holds for Group8 and Group9
        ' below.
        If mTab4 = "AD" Then eBar.Groups.Remove(Group4) : eBar.Groups.Remove(Group5)
        If mTab6 = "AD" Then eBar.Groups.Remove(Group6)
        If mTab7 = "AD" Then eBar.Groups.Remove(Group7)
        If mTab8 = "AD" Then eBar.Groups.Remove(Group8) : eBar.Groups.Remove(Group9)

        ' A zero pointer makes Show_Data start at the top of the index and reset the scroll bar.
        mPointer = 0
        mSeq = 1 'Sequência de procura
        mCRFiltro = "All" 'Limpa o filtro da impressão para nada
        Me.MaximizeBox = True
        Me.WindowState = FormWindowState.Maximized
        ' Sent to the back, the status bar is docked first and so below the sizer, not over the
        ' navigator's last group (as in PCF180_Lista).
        StatusBar1.SendToBack()
        Me.Refresh()
        ' Grid1_SizeChanged does nothing until this flag is set, so the maximizing above cannot
        ' call Show_Data before xCriaFich and xExtraiDados have built the file.
        mLoaded = True
        w_file = mTempFolder + "T0000REC"
        xCriaFich()
        xExtraiDados()
        Show_Data()
    End Sub

    Private Sub Grid1_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid1.SizeChanged
        If mLoaded Then
            If Grid1.Rows.Count > 1 Then
                ' Rows per page is grid height over row height plus 0.2, rounded by CInt, minus
                ' one for the header; e.g. height 425 and row height 21 give 425/21.2 = 20.05, so
                ' 20 - 1 = 19 rows.
                NumRows = CInt(Grid1.Height / (Grid1.Rows.Item(1).HeightDisplay + 0.2)) - 1
                Dim w_height As Object
                ' The leftover height goes to the header row so the rows fill the grid exactly;
                ' with the numbers above, 425 - 19*21.2 = 22.2.
                w_height = Grid1.Height - (NumRows * (Grid1.Rows.Item(1).HeightDisplay + 0.2))
                Grid1.Rows.Item(0).HeightDisplay = w_height
            Else
                NumRows = CInt(Grid1.Height / 20.2) - 1
            End If
            Show_Data()
        End If
    End Sub

    Private Sub Show_Data()
        Dim I As Integer
        Dim w_area As Object
        Dim w_others As Object
        Dim w_Cod As Object
        Dim w_dif As Object
        Dim w_Line As String

        w_area = DranovikX.xUse(w_file, "RW")
        Select Case mSeq
            ' The mapping is reversed: sequence 1 uses TmpCdx3, 2 uses TmpCdx2 and 3 uses TmpCdx1,
            ' and every routine here repeats it.
            Case 1 : sx_SetOrder(sx_TagArea("TmpCdx3"))
            Case 2 : sx_SetOrder(sx_TagArea("TmpCdx2"))
            Case 3 : sx_SetOrder(sx_TagArea("TmpCdx1"))
        End Select

        'Extrai os dados a partir do ponteiro
        w_others = DranovikX.xUse(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        ' The name table is opened only for lookups, so the temp area is selected again before
        ' counting and reading.
        sx_Select(w_area)
        TotRec = sx_RecCount()
        Grid1.Rows.Count = 1
        If TotRec > 0 Then
            If mPointer = 0 Then 'Ponteiro Inicial
                sx_GoTop()
                mPointer = sx_RecNo()
                VScroll1.Value = VScroll1.Minimum
            Else
                sx_Go(mPointer)
            End If
            With Grid1
                I = 1
                Do While sx_Eof() = 0 And I <= NumRows
                    mCliCode = sx_GetString("CLIENTE")
                    mCliName = sx_GetString("NOME")
                    w_Cod = xx_GetDateString("VENC")
                    ' Positive when the due date is past; e.g. VENC ten days before today gives
                    ' 10, and a future date gives a negative count.
                    w_dif = DateDiff(DateInterval.Day, CDate(w_Cod), Today())
                    ' A blank name is fetched from the name table by client code and written back
                    ' into the temp record, so later pages read it directly; if the seek finds
                    ' nothing, the blank name is kept.
                    If Trim(mCliName) = "" Then
                        sx_Select(w_others)
                        sx_Seek(mCliCode)
                        If Not sx_Eof() Then mCliName = sx_GetString("C_NAME")
                        sx_Select(w_area)
                        sx_Rlock(sx_RecNo())
                        sx_PutString("NOME", mCliName)
                    End If
                    ' The line begins with a tab so the first grid column stays empty, and it ends
                    ' with the record number as the last column.
                    w_Line = vbTab + mCliCode + vbTab
                    w_Line = w_Line + mCliName + vbTab
                    w_Line = w_Line + sx_GetString("NUMERO") + vbTab
                    w_Line = w_Line + sx_GetString("TIPO") + vbTab
                    w_Line = w_Line & xx_GetDateString("DATA") & vbTab
                    w_Line = w_Line + CStr(sx_GetDouble("PER")) + vbTab
                    w_Line = w_Line & xx_GetDateString("VENC") & vbTab
                    w_Line = w_Line & w_dif & vbTab
                    w_Line = w_Line + CStr(sx_GetDouble("VALOR")) + vbTab
                    w_Line = w_Line + CStr(sx_GetDouble("RESTA")) + vbTab
                    w_Line = w_Line + CStr(sx_GetDouble("PAGO")) + vbTab
                    w_Line = w_Line + sx_GetString("RECIBO") + vbTab
                    w_Line = w_Line + CStr(sx_RecNo())
                    .AddItem(w_Line)
                    .Rows.Item(I).HeightDisplay = mRowHeight
                    sx_Skip(1)
                    I = I + 1
                Loop
            End With
        End If
        ' Closes both work areas that Show_Data opened.
        sx_CloseAll()
        Grid1.Focus()
    End Sub

    Private Sub Page_Down()
        Dim I As Object
        Dim w_area As Object

        Me.Cursor = Cursors.WaitCursor

        w_area = DranovikX.xUse(w_file, "SHARE")
        Select Case mSeq
            Case 1 : sx_SetOrder(sx_TagArea("TmpCdx3")) 'Cliente
            Case 2 : sx_SetOrder(sx_TagArea("TmpCdx2")) 'Recibo
            Case 3 : sx_SetOrder(sx_TagArea("TmpCdx1")) 'Data Fact.
        End Select
        sx_Go(mPointer)
        ' Skips a full page forward from the current top record to find the next page's top.
        For I = 1 To NumRows
            sx_Skip(1)
        Next
        If Not sx_Eof() Then
            mPointer = sx_RecNo()
            ' The area is closed before Show_Data, which opens the file again itself; at end of
            ' file mPointer is left unchanged and only a message appears.
            sx_Close()
            Me.Cursor = Cursors.Default
            Show_Data()
        Else
            sx_Close()
            Me.Cursor = Cursors.Default
            MsgBox(xLang("Fim do ficheiro", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "Dranovik 2000")
        End If
    End Sub

    Private Sub Page_Up()
        Dim I As Object
        Dim w_area As Object

        Me.Cursor = Cursors.WaitCursor
        w_area = DranovikX.xUse(w_file, "SHARE")
        Select Case mSeq
            Case 1 : sx_SetOrder(sx_TagArea("TmpCdx3")) 'Cliente
            Case 2 : sx_SetOrder(sx_TagArea("TmpCdx2")) 'Recibo
            Case 3 : sx_SetOrder(sx_TagArea("TmpCdx1")) 'Data Fact.
        End Select

        sx_Go(mPointer)
        For I = 1 To NumRows
            sx_Skip(-1)
        Next
        If Not sx_Bof() Then
            mPointer = sx_RecNo()
            sx_Close()
            Show_Data()
            Me.Cursor = Cursors.Default
        Else
            ' If a full page back reaches the start of the file, the current top is compared with
            ' where the skip stopped; when they differ the view was not yet at the start, so it
            ' snaps to the top, otherwise it is already there and only a message is shown.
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

    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        Show_Data()
    End Sub

    Private Sub VScroll1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        Dim w_Skip As Object
        Dim w_area As Object
        Dim w_Str As Object

        ' Maps the bar position to a skip from the top; e.g. NewValue 45 with TotRec 200 gives
        ' Int(9000/91) - 1 = 97. TotRec is the count left by the last Show_Data.
        w_Skip = Int((e.NewValue * TotRec) / 91) - 1
        w_area = DranovikX.xUse(w_file, "SHARE")
        Select Case mSeq
            Case 1 : sx_SetOrder(sx_TagArea("TmpCdx3")) 'Cliente
            Case 2 : sx_SetOrder(sx_TagArea("TmpCdx2")) 'Recibo
            Case 3 : sx_SetOrder(sx_TagArea("TmpCdx1")) 'Data Fact.
        End Select
        sx_GoTop()
        sx_Skip(w_Skip)
        mPointer = sx_RecNo()
        ' The tooltip shows the key field of the new top record for the active sequence.
        Select Case mSeq
            Case 1 : w_Str = sx_GetString("CLIENTE")
            Case 2 : w_Str = sx_GetString("NUMERO")
            Case 3 : w_Str = sx_GetString("DATA")
        End Select
        ToolTip1.SetToolTip(VScroll1, w_Str)
        sx_Close()
        Show_Data()
    End Sub

    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown
        Select Case e.KeyCode
            Case Keys.PageUp
                Page_Up()
            Case Keys.PageDown
                Page_Down()
            Case Keys.Up
                ' Up on the top visible row wraps the selection to the bottom visible row; Down on
                ' the bottom row sets it to row 0.
                If Grid1.Row = Grid1.TopRow Then Grid1.Row = Grid1.BottomRow
            Case Keys.Down
                If Grid1.Row = Grid1.BottomRow Then Grid1.Row = 0
        End Select
    End Sub

    Private Sub miSeqDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqDate.Click
        mSeq = 3
        ' Changing the sequence resets the pointer so the new order is shown from its first
        ' record.
        mPointer = 0
        Show_Data()
    End Sub

    Private Sub miSeqRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqRec.Click
        mSeq = 2
        mPointer = 0
        Show_Data()
    End Sub

    Private Sub miSeqCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqCli.Click
        mSeq = 1
        mPointer = 0
        Show_Data()
    End Sub

End Class
