' Runs a paged, read-only product list. On load the form configures Grid2, applies the
' limited-access rules and fills sGen. Show_Data then fills one screen of rows from PCFPRO,
' starting at the record kept in mPointerP1, in the order chosen by mSeqP. Page_Down, Page_Up and
' the vertical scrollbar move only that anchor record and call Show_Data again. Each row's stock
' figures come from open lines in PCFICL and PCFEIT.
Imports VB = Microsoft.VisualBasic
Imports Apollo.ApolloAPI
Imports C1.Win.C1FlexGrid

Partial Public Class PCFPRO_Lista
    Inherits System.Windows.Forms.Form

    Private Sub PCFPRO_Lista_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Clears the filter so a later opening of the form does not start from the previous
        ' filter.
        mFilter = ""
    End Sub

    Private Sub PCFPRO_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim xicl As Object
        Dim i As Object, j As Object
        ' A zero anchor tells Show_Data to start at the first record and reset the scrollbar, and
        ' mSeqP 1 selects the PCFPRO1 order.
        mPointerP1 = 0
        mSeqP = 1
        mFilter = ""
        mFilterPro = ""
        Me.MinimumSize = New Size(i / 2, j / 2)
        Grid2.Rows.Count = 1
        Grid2.Rows.MinSize = 21
        Grid2.AllowEditing = False
        Grid2.ExtendLastCol = True
        Grid2.AllowSorting = AllowSortingEnum.None
        Grid2.SelectionMode = SelectionModeEnum.Row
        Grid2.ScrollBars = ScrollBars.Horizontal
        Grid2.FocusRect = FocusRectEnum.None
        Grid2.HighLight = HighLightEnum.Never
        Grid2.ShowCursor = False
        Grid2.ContextMenuStrip = ContextMenuStrip1
        Grid2.ExtendLastCol = True
        ' In limited mode most context-menu items are turned off. Items 10 and 11 are assigned
        ' twice, and the later True values are the ones that take effect.
        If mOperType = "Limitado" Then
            ContextMenuStrip1.Items(0).Enabled = False
            ContextMenuStrip1.Items(2).Enabled = False
            ContextMenuStrip1.Items(3).Enabled = False
            ContextMenuStrip1.Items(4).Enabled = True
            ContextMenuStrip1.Items(5).Enabled = False
            ContextMenuStrip1.Items(6).Enabled = False
            ContextMenuStrip1.Items(8).Enabled = False
            ContextMenuStrip1.Items(10).Enabled = False
            ContextMenuStrip1.Items(11).Enabled = True
            ContextMenuStrip1.Items(12).Enabled = False
            ContextMenuStrip1.Items(10).Enabled = True
            ContextMenuStrip1.Items(11).Enabled = True
            ContextMenuStrip1.Items(13).Enabled = False
            ContextMenuStrip1.Items(14).Enabled = False
            ContextMenuStrip1.Items(15).Enabled = False
            ContextMenuStrip1.Items(17).Enabled = False
            ContextMenuStrip1.Items(18).Enabled = False
            ContextMenuStrip1.Items(19).Enabled = False
            ContextMenuStrip1.Items(20).Enabled = False
            ContextMenuStrip1.Items(21).Enabled = False
        End If
        ' The Stocks Fábrica tool is enabled only when the trimmed mContrib equals this exact
        ' value, and the same test below chooses where sGen gets its items.
        If VB.Trim(mContrib) = "502884347" Then
            Toolbar1.Tools("Stocks Fábrica").SharedProps.Enabled = True
        Else
            Toolbar1.Tools("Stocks Fábrica").SharedProps.Enabled = False
        End If
        If Trim(mContrib) = "502884347" Then
            ' Seeks the first PCFTAB entry keyed "X" and adds T_CODE values while T_TABELA stays
            ' "X". This relies on the PCFTAB1 order keeping those entries together.
            xUSE(fPCFTAB, "SHARE")
            sx_SetOrder(sx_TagArea("PCFTAB1"))
            sx_Seek("X")
            Do While sx_GetString("T_TABELA") = "X" And sx_Eof() = 0
                i = sx_GetString("T_CODE")
                sGen.Items.Add(i)
                sx_Skip(1)
            Loop
            sx_Close()
        Else
            ' Otherwise every PCFFAM record is listed as "code name", in PCFFAM1 order.
            xUSE(fPCFFAM, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFAM1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                j = sx_GetString("F_CODE") & " " & sx_GetString("F_NAME")
                sGen.Items.Add(j)
                sx_Skip(1)
            Loop
            sx_Close()
        End If
        Me.WindowState = FormWindowState.Maximized

    End Sub

    Private Sub Grid2_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.SizeChanged
        If Grid2.Rows.Count > 1 Then
            ' Works out how many data rows fit, then gives the leftover height to the header row.
            ' For example, a height of 424 with rows 20 high gives CInt(424/20.2)-1 = 20 rows, and
            ' a header of 424-20*20.2 = 20.
            xNumRows = CInt(Grid2.Height / (Grid2.Rows(1).HeightDisplay + 0.2)) - 1
            Dim d As Object = Grid2.Height - (xNumRows * (Grid2.Rows(1).HeightDisplay + 0.2))
            Grid2.Rows(0).HeightDisplay = d
        Else
            ' With no data rows to measure, a row height of 20.2 is assumed.
            xNumRows = CInt(Grid2.Height / 20.2) - 1
        End If
        Show_Data()
    End Sub

    ''' <summary>
    ''' Builds one page of at most xNumRows rows. It uses three work areas at once: PCFPRO for
    ''' navigation and two line tables for stock. Switching between them with sx_Select must return
    ''' to xpro before reading product fields or skipping.
    ''' </summary>
    Private Sub Show_Data()
        Dim xpro As Object
        Dim x6 As Object
        xpro = xUSE(fPCFPRO, "SHARE")
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPRO3"))
            Case 4
                sx_SetOrder(sx_TagArea("PCFPRO4"))
        End Select
        ' Filtro is left here for Page_Down and Page_Up to reuse, so they must run after Show_Data
        ' has set it.
        If Len(VB.Trim(mFilterPro)) > 0 Then
            Filtro = mFilterPro
        Else
            Filtro = ""
        End If
        If Filtro <> "" Then
            Dim x1 = sx_Query(Filtro)
            sx_GoTop()
        End If
        TotRec = sx_RecCount()
        ' PCFICL and PCFEIT are opened on their "8" orders. The seeks below use the key "A" plus
        ' the product code.
        Dim icl 'PCFICL
        Dim iit 'PCFEIT
        Dim pv1, pv2
        icl = xUSE(fPCFICL, "SHARE") : sx_SetOrder(sx_TagArea("PCFICL8"))
        iit = xUSE(fPCFEIT, "SHARE") : sx_SetOrder(sx_TagArea("PCFEIT8"))
        sx_Select(xpro)
        Grid2.Rows.Count = 1
        If TotRec > 0 Then
            Dim numx As Integer
            numx = 1
            ' A non-zero anchor resumes at that record. Afterwards mPointerP1 holds the record
            ' actually reached, which is the base for the next page move.
            If mPointerP1 = 0 Then
                sx_GoTop()
                VScroll1.Value = VScroll1.Minimum
            Else
                sx_Go(mPointerP1)
            End If
            mPointerP1 = sx_RecNo()
            ' With mDec 2, prices show two decimals. Any other value shows five.
            If mDec = 2 Then
                pv1 = "##,###,##0.00"
            Else
                pv1 = "###,##0.00000"
            End If
            ' numx counts only rows that were added. Records hidden by the stock filter still move
            ' the cursor, so one page may read more than xNumRows records.
            Do While sx_Eof() = 0 And numx <= xNumRows
                Dim str As String, xcod As String
                Dim xpck As Double, iqt As Double, xstk As Double, xtotstk As Double
                str = vbTab
                xcod = sx_GetString("P_PRODUCT")
                sx_Select(icl)
                xpck = 0
                sx_Seek("A" & xcod)
                ' Adds up the undelivered quantity (I_QUANT minus I_ENTREGUE) of status "A" lines
                ' for this product. The loop stops at the first line where the status or product
                ' differs.
                Do While sx_GetString("I_STATUS") = "A" And sx_GetString("I_PRODUCT") = xcod And Not sx_Eof()
                    xpck = xpck + (sx_GetDouble("I_QUANT") - sx_GetDouble("I_ENTREGUE"))
                    sx_Skip(1)
                Loop
                sx_Select(iit)
                iqt = 0
                sx_Seek("A" & xcod)
                Do While sx_GetString("I_STATUS") = "A" And sx_GetString("I_PRODUCT") = xcod And Not sx_Eof()
                    iqt = iqt + (sx_GetDouble("I_QUANT") - sx_GetDouble("I_ENTREGUE"))
                    sx_Skip(1)
                Loop
                sx_Select(xpro)
                Dim photo As Boolean
                If Trim(sx_GetString("P_PHOTO")) = "" Then
                    photo = False
                Else
                    photo = True
                End If
                ' Base stock is P_STK_INI plus P_STK_QUA. With rbCom checked, products with zero
                ' stock are skipped. With rbSem checked, only products with zero stock remain.
                xstk = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
                Dim te As Boolean
                te = True
                If rbCom.Checked = True And xstk = 0 Then
                    te = False
                End If
                If rbSem.Checked = True And xstk <> 0 Then
                    te = False
                End If
                If te = True Then
                    ' For example, a base stock of 100, with 30 pending in PCFEIT and 45 pending
                    ' in PCFICL, gives a total of 100 + 30 - 45 = 85.
                    xtotstk = xstk + iqt - xpck
                    str = str & xcod & vbTab
                    str = str & sx_GetString("P_NAME") & vbTab
                    str = str & Format(xstk, "###,##0") & vbTab
                    str = str & Format(xtotstk, "###,##0") & vbTab
                    ' Limited mode still fills the price columns but shows zeros, so the column
                    ' layout stays the same.
                    If mOperType = "Limitado" Then
                        str = str & Format(0, pv1) & vbTab
                        str = str & Format(0, pv1) & vbTab
                    Else
                        str = str & Format(sx_GetDouble("P_VEN1E"), pv1) & vbTab
                        str = str & Format(sx_GetDouble("P_EPMC"), pv1) & vbTab
                    End If
                    str = str & sx_GetString("P_REF_GEN") & vbTab
                    str = str & sx_GetString("P_REF") & vbTab
                    str = str & sx_GetString("P_DESCT_CD") & vbTab
                    str = str & sx_GetString("P_GRUPO") & vbTab
                    str = str & sx_GetString("P_MATSER") & vbTab
                    If mOperType = "Limitado" Then
                        str = str & Format(0, pv1) & vbTab
                        str = str & Format(0, pv1) & vbTab
                        str = str & Format(0, pv1) & vbTab
                        str = str & Format(0, pv1) & vbTab
                        str = str & Format(0, pv1) & vbTab
                    Else
                        str = str & Format(sx_GetDouble("P_VEN2E"), pv1) & vbTab
                        str = str & Format(sx_GetDouble("P_VEN3E"), pv1) & vbTab
                        str = str & Format(sx_GetDouble("P_VEN4E"), pv1) & vbTab
                        str = str & Format(sx_GetDouble("P_VEN5E"), pv1) & vbTab
                        str = str & Format(sx_GetDouble("P_VEN6E"), pv1) & vbTab
                    End If
                    str = str & sx_GetString("P_WARN") & vbTab
                    ' The PCFPRO record number is placed in the last column, after P_WARN.
                    str = str & sx_RecNo()
                    Grid2.AddItem(str)
                    numx = numx + 1
                End If
                sx_Skip(1)
            Loop
        End If
        ' Closes all three work areas opened above.
        sx_CloseAll()
        Grid2.Focus()
    End Sub

    ''' <summary>
    ''' Moves the anchor forward by xNumRows records in the current order and filter. If that goes
    ''' past the end of the file, the anchor is kept and a message is shown instead.
    ''' </summary>
    Private Sub Page_Down()
        Dim xx
        Me.Cursor = Cursors.WaitCursor
        xUSE(fPCFPRO, "SHARE")
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPRO3"))
            Case 4
                sx_SetOrder(sx_TagArea("PCFPRO4"))
        End Select
        If Trim(Filtro) <> "" Then
            xx = sx_Query(Filtro)
        End If
        ' The skip counts records, not displayed rows, so rows hidden by rbCom or rbSem are also
        ' stepped over.
        sx_Go(mPointerP1)
        sx_Skip(xNumRows)
        If Not sx_Eof() Then
            mPointerP1 = sx_RecNo()
            ' The area is closed before Show_Data, because Show_Data opens its own areas.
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
    ''' This mirrors Page_Down, going backward. If the skip reaches the start of the file, the
    ''' anchor is left unchanged and a message is shown.
    ''' </summary>
    Private Sub Page_Up()
        Dim xx
        Me.Cursor = Cursors.WaitCursor
        xUSE(fPCFPRO, "SHARE")
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPRO3"))
            Case 4
                sx_SetOrder(sx_TagArea("PCFPRO4"))
        End Select
        If Trim(Filtro) <> "" Then
            xx = sx_Query(Filtro)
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
            MsgBox(xLang("Inicio do ficheiro", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "Lasernet 2000")
        End If
    End Sub

    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        Dim x As Object
        Dim iv = e.NewValue
        ' Turns the scrollbar value into a relative position with two decimals. For example, 45
        ' gives Round(45/91, 2) = 0.49, and 91 gives 1.
        Dim fv = Round(e.NewValue / 91, 2)
        ' Uses its own CodeBase session rather than the sx_ work areas. Me.Tag holds the tag
        ' handle for the current mSeqP order.
        cb = CodeBase.code4init()
        db = CodeBase.d4open(cb, fPCFPRO)
        Select Case mSeqP
            Case 1
                Me.Tag = CodeBase.d4tag(db, "PCFPRO1")
            Case 2
                Me.Tag = CodeBase.d4tag(db, "PCFPRO2")
            Case 3
                Me.Tag = CodeBase.d4tag(db, "PCFPRO3")
            Case 4
                Me.Tag = CodeBase.d4tag(db, "PCFPRO4")
        End Select
        CodeBase.d4tagSelect(db, Me.Tag)
        ' Positions the file at that fraction of the selected order, and keeps that record as the
        ' new anchor. No filter is applied here.
        rc = CodeBase.d4positionSet(db, fv)
        mPointerP1 = CodeBase.d4recNo(db)
        Select Case mSeqP
            Case 1
                ' The tooltip shows the key field that matches the active order, so the user can
                ' see where the thumb will land.
                x = CodeBase.f4str(CodeBase.d4field(db, "P_PRODUCT"))
            Case 2
                x = CodeBase.f4str(CodeBase.d4field(db, "P_NAME"))
            Case 3
                x = CodeBase.f4str(CodeBase.d4field(db, "P_REF"))
            Case 4
                x = CodeBase.f4str(CodeBase.d4field(db, "P_REF_GEN"))
        End Select
        ToolTip1.SetToolTip(VScroll1, VB.Trim(x))
        ' The session is released on each scroll event. The grid itself is refreshed only on
        ' MouseUp.
        rc = CodeBase.code4initUndo(cb)
        mAfterScroll = True
    End Sub

    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        Show_Data()
    End Sub

    ''' <summary>
    ''' Opens the search dialog modally. The list is redrawn only if mFilterPro is non-empty
    ''' afterwards. The function returns True in every case.
    ''' </summary>
    Function xDescobre()
        Dim form As New PCFPRO_Descobre
        form.ShowDialog()
        If mFilterPro <> "" Then
            Show_Data()
        End If
        Return True
    End Function

End Class
