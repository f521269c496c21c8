' Loads one of twelve inventory tables into a grid and pages through it, showing only as many
' records as fit on screen. On load, the form reads the twelve inventory names from the
' configuration table and picks the table from Dranovik1.mInvFiltro. It then builds that table's
' four index tags and sizes the grid. The paging state lives in Dranovik1: mPointer is the record
' number of the first row shown (0 means top), mSeq picks the index order, NumRows is the page
' size and TotRec is the record count. Grid1_SizeChanged computes NumRows and calls Show_Data,
' which reopens the table, fills one page and closes it; Page_Up, Page_Down and the scroll bar
' only move mPointer and then call Show_Data.
Imports Apollo.ApolloAPI
Imports DranovikX
Imports C1.Win.C1FlexGrid
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports System.Data
Imports System.Windows.Forms

Partial Public Class PCFIVL_Lista
    Inherits System.Windows.Forms.Form

    Private Sub PCFIVL_Lista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dranovik1.mModulo = "PCFINV"

        xSetTooltips()

        Call xProfileUpd()

        ' Keeps only row 0, the header row; data rows are added later by Show_Data through
        ' AddItem.
        Grid1.Rows.Count = 1
        Grid1.Rows.MinSize = 21

        StatusBar1.Panels("Version").Text = Dranovik1.mVersion
        StatusBar1.Panels("Licence").Text = "Licenciado a: " & Trim(Dranovik1.mCompany)
        StatusBar1.Panels("Copyright").Text = Dranovik1.mCopyright

        Grid1.AllowEditing = False
        Grid1.AllowSorting = AllowSortingEnum.None
        Grid1.SelectionMode = SelectionModeEnum.Row
        Grid1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never

        Grid1.ShowCursor = False

        'assess rights
        Call xDefineAcessos()

        ' Group 3 is the group whose first twelve nodes receive the inventory names read below.
        eBar.Groups.Item(3).Select()

        ' The names come from the first record of the configuration table, which is closed again
        ' before the inventory table is opened.
        Call xUse(Dranovik1.fPCFCNF2, "SHARE")
        sx_GoTop()

        mNm01 = sx_GetString("R_INV01_NM")
        mNm02 = sx_GetString("R_INV02_NM")
        mNm03 = sx_GetString("R_INV03_NM")
        mNm04 = sx_GetString("R_INV04_NM")
        mNm05 = sx_GetString("R_INV05_NM")
        mNm06 = sx_GetString("R_INV06_NM")
        mNm07 = sx_GetString("R_INV07_NM")
        mNm08 = sx_GetString("R_INV08_NM")
        mNm09 = sx_GetString("R_INV09_NM")
        mNm10 = sx_GetString("R_INV10_NM")
        mNm11 = sx_GetString("R_INV11_NM")
        mNm12 = sx_GetString("R_INV12_NM")

        sx_Close()

        ' A blank or all-space name falls back to "Inventário N", so each node and the window
        ' title always have text.
        If Trim(mNm01) = "" Then
            mNm01 = "Inventário 1"
        End If
        If Trim(mNm02) = "" Then
            mNm02 = "Inventário 2"
        End If
        If Trim(mNm03) = "" Then
            mNm03 = "Inventário 3"
        End If
        If Trim(mNm04) = "" Then
            mNm04 = "Inventário 4"
        End If
        If Trim(mNm05) = "" Then
            mNm05 = "Inventário 5"
        End If
        If Trim(mNm06) = "" Then
            mNm06 = "Inventário 6"
        End If
        If Trim(mNm07) = "" Then
            mNm07 = "Inventário 7"
        End If
        If Trim(mNm08) = "" Then
            mNm08 = "Inventário 8"
        End If
        If Trim(mNm09) = "" Then
            mNm09 = "Inventário 9"
        End If
        If Trim(mNm10) = "" Then
            mNm10 = "Inventário 10"
        End If
        If Trim(mNm11) = "" Then
            mNm11 = "Inventário 11"
        End If
        If Trim(mNm12) = "" Then
            mNm12 = "Inventário 12"
        End If

        eBar.Groups(3).Nodes(0).Text = Trim(mNm01)
        eBar.Groups(3).Nodes(1).Text = Trim(mNm02)
        eBar.Groups(3).Nodes(2).Text = Trim(mNm03)
        eBar.Groups(3).Nodes(3).Text = Trim(mNm04)
        eBar.Groups(3).Nodes(4).Text = Trim(mNm05)
        eBar.Groups(3).Nodes(5).Text = Trim(mNm06)
        eBar.Groups(3).Nodes(6).Text = Trim(mNm07)
        eBar.Groups(3).Nodes(7).Text = Trim(mNm08)
        eBar.Groups(3).Nodes(8).Text = Trim(mNm09)
        eBar.Groups(3).Nodes(9).Text = Trim(mNm10)
        eBar.Groups(3).Nodes(10).Text = Trim(mNm11)
        eBar.Groups(3).Nodes(11).Text = Trim(mNm12)

        ' m01 holds the .CDX index file path for the chosen table; the table and its index file
        ' share a base name.
        Dim m01

        ' Values "1" to "12" select tables PCFINV, PCFINVB and so on up to PCFINVL; any other
        ' value, blank included, falls back to table 1.
        If Dranovik1.mInvFiltro = "1" Then
            Me.Text = "Inventário Nº 1: " & mNm01
            Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINV"
            m01 = Dranovik1.mPath1 & "PCFINV.CDX"


        ElseIf Dranovik1.mInvFiltro = "2" Then
            Me.Text = "Inventário Nº 2: " & mNm02
            Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVB"
            m01 = Dranovik1.mPath1 & "PCFINVB.CDX"


        ElseIf Dranovik1.mInvFiltro = "3" Then
            Me.Text = "Inventário Nº 3: " & mNm03
            Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVC"
            m01 = Dranovik1.mPath1 & "PCFINVC.CDX"

        ElseIf Dranovik1.mInvFiltro = "4" Then
            Me.Text = "Inventário Nº 4: " & mNm04
            Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVD"
            m01 = Dranovik1.mPath1 & "PCFINVD.CDX"

        ElseIf Dranovik1.mInvFiltro = "5" Then
            Me.Text = "Inventário Nº 5: " & mNm05
            Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVE"
            m01 = Dranovik1.mPath1 & "PCFINVE.CDX"


        ElseIf Dranovik1.mInvFiltro = "6" Then
            Me.Text = "Inventário Nº 6: " & mNm06
            Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVF"
            m01 = Dranovik1.mPath1 & "PCFINVF.CDX"


        ElseIf Dranovik1.mInvFiltro = "7" Then
            Me.Text = "Inventário Nº 7: " & mNm07
            Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVG"
            m01 = Dranovik1.mPath1 & "PCFINVG.CDX"


        ElseIf Dranovik1.mInvFiltro = "8" Then
            Me.Text = "Inventário Nº 8: " & mNm08
            Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVH"
            m01 = Dranovik1.mPath1 & "PCFINVH.CDX"


        ElseIf Dranovik1.mInvFiltro = "9" Then
            Me.Text = "Inventário Nº 9: " & mNm09
            Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVI"
            m01 = Dranovik1.mPath1 & "PCFINVI.CDX"

        ElseIf Dranovik1.mInvFiltro = "10" Then
            Me.Text = "Inventário Nº 10: " & mNm10
            Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVJ"
            m01 = Dranovik1.mPath1 & "PCFINVJ.CDX"

        ElseIf Dranovik1.mInvFiltro = "11" Then
            Me.Text = "Inventário Nº 11: " & mNm11
            Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVK"
            m01 = Dranovik1.mPath1 & "PCFINVK.CDX"

        ElseIf Dranovik1.mInvFiltro = "12" Then
            Me.Text = "Inventário Nº 12: " & mNm12
            Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINVL"
            m01 = Dranovik1.mPath1 & "PCFINVL.CDX"


        Else ' Nº 1

            Me.Text = "Inventário Nº 1: " & mNm01
            Dranovik1.fPCFINV = Dranovik1.mPath1 & "PCFINV"
            m01 = Dranovik1.mPath1 & "PCFINV.CDX"


        End If

        ' The table is opened EXCLUSIVE only while the four index tags are built and is then
        ' closed; every later read reopens it SHARE. Tags PCFINV1 to PCFINV4 correspond to mSeq 1
        ' to 4 in the paging code.
        Call xUse(Dranovik1.fPCFINV, "EXCLUSIVE")
        Dim mRet
        mRet = sx_IndexTag(m01, "PCFINV1", "I_PRODUCT", 0, 0, "") ' CRIA índice de produto.

        mRet = sx_IndexTag(m01, "PCFINV2", "I_LOC+I_PRODUCT", 0, 0, "") ' CRIA índice de localização.

        mRet = sx_IndexTag(m01, "PCFINV3", "I_NAME", 0, 0, "") ' CRIA índice de Name.

        mRet = sx_IndexTag(m01, "PCFINV4", "I_MATRIC+I_SEQ", 0, 0, "") ' CRIA índice de Matricula.

        sx_Close()

        ' Start at the first record, in product order.
        Dranovik1.mPointer = 0
        Dranovik1.mSeq = 1

        Me.MaximizeBox = True
        Grid1.ExtendLastCol = True

        Me.WindowState = FormWindowState.Maximized
        Me.Refresh()

        ' mLoaded must be set only after the table path and its indexes are ready, because
        ' Grid1_SizeChanged reads the table once the flag is True.
        mLoaded = True
        Grid1_SizeChanged(Grid1, EventArgs.Empty) ' Mono sizes the maximised grid before mLoaded: count the rows now

    End Sub

    Private Sub Grid1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.SizeChanged
        If mLoaded = True Then
            If Grid1.Rows.Count > 1 Then
                ' Page size is the grid height divided by one data row plus 0.2, minus one for the
                ' header. For example, Height 441 and row height 21 give CInt(441/21.2) - 1 = 21 -
                ' 1 = 20 rows. The header row then takes the leftover, 441 - 20*21.2 = 17, so the
                ' rows fill the grid exactly.
                Dranovik1.NumRows = CInt(Grid1.Height / (Grid1.Rows(1).HeightDisplay + 0.2)) - 1
                Dim mRowZero = Grid1.Height - ((Dranovik1.NumRows) * (Grid1.Rows(1).HeightDisplay + 0.2))
                Grid1.Rows(0).HeightDisplay = mRowZero
            Else
                ' With only the header row there is no data row to measure, so a 20-pixel row is
                ' assumed; for example, Height 406 gives CInt(406/20.2) - 1 = 19.
                Dranovik1.NumRows = CInt(Grid1.Height / (20 + 0.2)) - 1
            End If

            ' Every resize re-reads the current page, so the number of rows shown always follows
            ' NumRows.
            Call Show_Data()
        End If

    End Sub

    Private Sub Show_Data()
        Call xUse(Dranovik1.fPCFINV, "SHARE")

        ' mSeq 1 to 4 selects the product, location+product, name, or I_MATRIC+I_SEQ tag; any
        ' other value leaves the order as the table was opened.
        Select Case Dranovik1.mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFINV1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFINV2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFINV3"))
            Case 4
                sx_SetOrder(sx_TagArea("PCFINV4"))
        End Select

        Dranovik1.TotRec = sx_RecCount()

        ' Clearing back to the header row before filling keeps each call to exactly one page.
        Grid1.Rows.Count = 1

        If Dranovik1.TotRec > 0 Then
            ' mPointer is a record number taken from sx_RecNo, so sx_Go jumps straight to it and
            ' the active index then drives sx_Skip.
            If Dranovik1.mPointer = 0 Then
                sx_GoTop()
            Else
                sx_Go(Dranovik1.mPointer)
            End If

            Dim mStock
            Dim mDisp
            Dim mUnit
            Dim mUnit1
            Dim fField As String
            Dim tTeste As String
            Dim I As Integer

            I = 1

            ' Stops at end of file or after NumRows records, whichever comes first.
            Do While sx_Eof() = 0 And I <= Dranovik1.NumRows
                mStock = sx_GetDouble("I_STOCK")
                Dranovik1.mQuant = sx_GetDouble("I_QUANT")
                ' Available quantity is stock minus I_QUANT; for example, stock 10 and quantity 3
                ' show 7.
                mDisp = mStock - Dranovik1.mQuant
                mUnit = sx_GetDouble("I_UNIT")

                ' mDec 2 gives two decimals (1234.5 becomes 1,234.50); any other value shows five.
                If Dranovik1.mDec = 2 Then
                    mUnit1 = Format(mUnit, "#,###,##0.00")
                Else
                    mUnit1 = Format(mUnit, "#,###,##0.00000")
                End If

                ' Each row starts with a tab so the first grid column stays empty, and the fields
                ' then fill columns 1 to 11 in the order below.
                tTeste = vbTab

                fField = sx_GetString("I_PRODUCT")
                tTeste = tTeste & fField & vbTab

                fField = sx_GetString("I_NAME")
                tTeste = tTeste & fField & vbTab

                fField = sx_GetString("I_LOC")
                tTeste = tTeste & fField & vbTab

                tTeste = tTeste & mStock & vbTab

                fField = Dranovik1.mQuant
                tTeste = tTeste & fField & vbTab

                tTeste = tTeste & mDisp & vbTab

                tTeste = tTeste & mUnit1 & vbTab

                fField = sx_GetString("I_TYPE")
                tTeste = tTeste & fField & vbTab

                fField = sx_GetString("I_MATRIC")
                tTeste = tTeste & fField & vbTab

                fField = sx_GetString("I_COMMENTS")
                tTeste = tTeste & fField & vbTab

                ' The record number goes last, with no trailing tab, so each grid row can be tied
                ' back to its record.
                tTeste = tTeste & sx_RecNo()

                Grid1.AddItem(tTeste)

                sx_Skip(1)

                I = I + 1

            Loop

        End If

        ' Closing all areas here means every caller must reopen the table before its next read.
        Call sx_CloseAll()

        Grid1.Focus()

    End Sub

    Private Sub Page_Down()
        Me.Cursor = Cursors.WaitCursor
        Call xUse(Dranovik1.fPCFINV, "SHARE")

        Dim i

        Select Case Dranovik1.mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFINV1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFINV2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFINV3"))
            Case 4
                sx_SetOrder(sx_TagArea("PCFINV4"))
        End Select

        If Dranovik1.mPointer = 0 Then
            sx_GoTop()
        Else
            sx_Go(Dranovik1.mPointer)
        End If

        ' Skipping NumRows from the current first row lands on the first row of the next page; for
        ' example, from the top with NumRows 20 it lands on the 21st record in the current order.
        For i = 1 To Dranovik1.NumRows
            sx_Skip(1)
        Next

        ' When the skip runs past the end, mPointer is left unchanged, so the same page stays on
        ' screen and only the message appears.
        If Not sx_Eof() Then ' NAO É FIM
            Dranovik1.mPointer = sx_RecNo()

            ' The table is closed before Show_Data because Show_Data opens it again itself.
            sx_Close()

            Me.Cursor = Cursors.Default

            Call Show_Data()
        Else
            sx_Close()
            Me.Cursor = Cursors.Default

            MsgBox(xLang("Fim do ficheiro", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "Dranovik 2000")

        End If
    End Sub

    Private Sub Page_Up()
        Me.Cursor = Cursors.WaitCursor
        Call xUse(Dranovik1.fPCFINV, "SHARE")

        Dim i

        Select Case Dranovik1.mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFINV1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFINV2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFINV3"))
            Case 4
                sx_SetOrder(sx_TagArea("PCFINV4"))
        End Select

        If Dranovik1.mPointer = 0 Then
            sx_GoTop()
        Else
            sx_Go(Dranovik1.mPointer)
        End If

        ' Skipping back NumRows from the current first row gives the first row of the previous
        ' page.
        For i = 1 To Dranovik1.NumRows
            sx_Skip(-1)
        Next

        ' If the backward skip reaches the start, the view snaps to the first record unless the
        ' page already begins there, in which case only the message appears.
        If Not sx_Bof() Then
            Dranovik1.mPointer = sx_RecNo()

            sx_Close()

            Call Show_Data()

            Me.Cursor = Cursors.Default
        Else
            If Dranovik1.mPointer <> sx_RecNo() Then
                sx_GoTop()

                Dranovik1.mPointer = sx_RecNo()

                sx_Close()

                Call Show_Data()
            Else
                sx_Close()

                MsgBox(xLang("Inicio do ficheiro", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "Dranovik 2000")
            End If

            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Redraws the page once the mouse is released; by then the Scroll handler has already moved
    ''' mPointer.
    ''' </summary>
    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        Call Show_Data()
    End Sub

    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        ' Maps the scroll position to a count of records to skip from the top; for example,
        ' NewValue 45 with TotRec 182 gives Int(45*182/91) - 1 = 89.
        Dim mTemp As Object = Int(e.NewValue * Dranovik1.TotRec / 91) - 1
        Call xUse(Dranovik1.fPCFINV, "SHARE")
        Dim tToolTip
        Select Case Dranovik1.mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFINV1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFINV2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFINV3"))
            Case 4
                sx_SetOrder(sx_TagArea("PCFINV4"))
        End Select

        sx_GoTop()
        sx_Skip(mTemp)

        ' The record reached becomes the new first row, so the Show_Data call below starts the
        ' page there.
        Dranovik1.mPointer = sx_RecNo()

        ' The tooltip shows the key field of the current order at the new position, so the user
        ' can see where the thumb points while dragging.
        Select Case Dranovik1.mSeq
            Case 1
                tToolTip = sx_GetString("I_PRODUCT") & vbCrLf & sx_GetString("I_NAME")
            Case 2
                tToolTip = sx_GetString("I_LOC")
            Case 3
                tToolTip = sx_GetString("I_NAME")
            Case 4
                tToolTip = sx_GetString("I_MATRIC")
        End Select

        Me.ToolTip1.SetToolTip(VScroll1, tToolTip)

        sx_Close()

        Call Show_Data()

    End Sub

    ''' <summary>
    ''' PageUp and PageDown page through the table. Up on the top row wraps the selection to the
    ''' bottom row and marks the key handled. Down on the bottom row sets the row to 0 without
    ''' marking the key handled, so the grid still processes the key.
    ''' </summary>
    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown
        If e.KeyCode = Keys.PageUp Then
            Call Page_Up()
        ElseIf e.KeyCode = Keys.PageDown Then
            Call Page_Down()
        Else
            If e.KeyCode = Keys.Up Then
                If Grid1.Row = Grid1.TopRow Then
                    Grid1.Row = Grid1.BottomRow
                    e.Handled = True
                End If
            Else
                If e.KeyCode = Keys.Down Then
                    If Grid1.Row = Grid1.BottomRow Then
                        Grid1.Row = 0
                    End If
                End If
            End If
        End If

    End Sub

    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call Exit_Query()
    End Sub

End Class
