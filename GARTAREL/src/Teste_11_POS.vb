Imports PureComponents.EntrySet
Imports PureComponents.NicePanel
Imports Microsoft.VisualBasic
Imports System
Imports Apollo.ApolloAPI
Imports System.Data
Imports System.Drawing
Imports C1.Win.C1FlexGrid
Public Class Teste_11_POS

    ''' <summary>
    ''' Set by VScroll1_Scroll; tells the next Show_Data to seek the stored search key instead of
    ''' going straight to mPointer, then cleared there.
    ''' </summary>
    Private mAfterScroll As Boolean = False
    ''' <summary>
    ''' Guards Grid1_SizeChanged; Show_Data clears it while it sets Grid1.Height so its own resize
    ''' does not start a second redraw.
    ''' </summary>
    Private mFormLoaded As Boolean = False
    ''' <summary>
    ''' Search keys read at the scroll position, one per sort order, used by Show_Data's seek after
    ''' a scroll.
    ''' </summary>
    Private mSearchDate As String
    Private mSearchNumber As String
    Private mSearchClient As String
    Private cb As Long
    Private db As Long

    ''' <summary>
    ''' Estimated pixels per row, used to size the grid when only the header row exists and to set
    ''' Grid1.Height from NumRows.
    ''' </summary>
    Private mGridFactorPOS As Double
    ''' <summary>
    ''' Height given to every data row; CInt turns 29.9 into 30.
    ''' </summary>
    Private mRowHeightPOS As Double
    ''' <summary>
    ''' Ensures a visible horizontal scroll bar removes only one row, once per resize.
    ''' </summary>
    Private mRowsTrimmed As Boolean = False


#Region "Form Load"
    Private Sub Teste_11_POS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        StatusBar1.Panels("Version").Text = Lasernet1.mVersion
        StatusBar1.Panels("Licence").Text = "Licenciado a: " & Trim(Lasernet1.mCompany)
        StatusBar1.Panels("Copyright").Text = Lasernet1.mCopyright

        With Grid1
            ' Only the fixed header row exists until Show_Data adds data rows.
            .Rows.Count = 1
            .Rows.MinSize = 21
            .AllowEditing = False
            .AllowSorting = AllowSortingEnum.None
            .SelectionMode = SelectionModeEnum.Row
            ' Only a horizontal bar is shown on the grid; vertical paging uses VScroll1 and the
            ' Page buttons.
            .ScrollBars = ScrollBars.Horizontal

            .FocusRect = FocusRectEnum.None
            .HighLight = HighLightEnum.Never
            .ShowCursor = False
            .ExtendLastCol = True

            .ExtendLastCol = True
        End With
        mFormLoaded = True

        mGridFactorPOS = 30
        mRowHeightPOS = 29.9

        ' Zero makes Show_Data choose its first-time start position instead of returning to a
        ' stored record.
        mPointer = 0 'First Time Screen Painted
        ' Order 1 is by invoice date; "All" means no document type filter.
        mSeq = 1
        mInvFiltro = "All"
        Me.MaximizeBox = True

        StatusBar1.BringToFront()

        Refresh()

    End Sub

#End Region

#Region "Resize Grid"
    ''' <summary>
    ''' Ignored until Load finishes and while Show_Data resizes the grid, which would otherwise call
    ''' itself again.
    ''' </summary>
    Private Sub Grid1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.SizeChanged
        If mFormLoaded Then
            mRowsTrimmed = False
            With Grid1
                If .Rows.Count > 1 Then
                    ' With data rows present, the fitting row count comes from a real row height
                    ' plus 0.2. Example: height 600 and rows 29 high give CInt(600 / 29.2) = 21,
                    ' less one, so 20 rows; the leftover 600 - 20 * 29.2 = 16 becomes the header
                    ' height.
                    NumRows = CInt(Grid1.Height / (.Rows(1).HeightDisplay + 0.2)) - 1
                    Dim yy = Grid1.Height - (NumRows * (.Rows(1).HeightDisplay + 0.2))
                    .Rows(0).HeightDisplay = yy

                Else
                    ' Without data rows the fixed estimate is used, so a 600-pixel grid gives 20
                    ' rows.
                    NumRows = CInt(Grid1.Height / mGridFactorPOS)

                End If
            End With
            Show_Data()
        End If
    End Sub
#End Region

#Region "Show Data"
    Private Sub Show_Data()
        Dim mFiltro As Object
        Dim mQuery As Object
        Dim mStatus As Object
        Dim mShowLine As String
        Dim I As Integer

        ' Changing Grid1.Height below fires SizeChanged; the cleared flag makes that event do
        ' nothing.
        mFormLoaded = False

        ' A visible horizontal bar hides one row, so one row is dropped. Example: 20 rows become
        ' 19 and the grid is set to 19 * 30 = 570 pixels.
        If Grid1.ScrollBarsVisible = ScrollBars.Horizontal And Not mRowsTrimmed Then
            NumRows = NumRows - 1
            mRowsTrimmed = True
        End If

        Grid1.Height = NumRows * mGridFactorPOS
        mFormLoaded = True

        ' Every exit path from here closes the table again through sx_CloseAll.
        Call LasernetX.XUSE(fPCFFCT, "SHARE")

        ' The index chosen here sets the record order for every skip below: 1 date, 2 number, 3
        ' name.
        Select Case mSeq
            Case 1 : Call sx_SetOrder(sx_TagArea("PCFFCT3"))
            Case 2 : Call sx_SetOrder(sx_TagArea("PCFFCT1"))
            Case 3 : Call sx_SetOrder(sx_TagArea("PCFFCT2")) 'Nome
        End Select
        ' The type filter is applied as a query, and mFiltro keeps the single type letter for the
        ' record-by-record checks below.
        If mInvFiltro = "All" Then
            mFiltro = ""
            Call sx_Query("")
        ElseIf mInvFiltro = "Inv" Then
            mQuery = "F_TYPE = 'F'"
            mFiltro = "F"
            Call sx_Query(mQuery)
        ElseIf mInvFiltro = "VD" Then
            mQuery = "F_TYPE = '$'"
            mFiltro = "$"
            Call sx_Query(mQuery)
        ElseIf mInvFiltro = "GR" Then
            mQuery = "F_TYPE = 'G'"
            mFiltro = "G"
            Call sx_Query(mQuery)
        ElseIf mInvFiltro = "NC" Then
            mQuery = "F_TYPE = 'C'"
            mFiltro = "C"
            Call sx_Query(mQuery)
        ElseIf mInvFiltro = "ND" Then
            mQuery = "F_TYPE = 'D'"
            mFiltro = "D"
            Call sx_Query(mQuery)
        ElseIf mInvFiltro = "FP" Then
            mQuery = "F_TYPE = 'P'"
            mFiltro = "P"
            Call sx_Query(mQuery)
        ElseIf mInvFiltro = "GT" Then
            mQuery = "F_TYPE = 'T'"
            mFiltro = "T"
            Call sx_Query(mQuery)
        End If
        ' With no matching records the grid stays with just its header row.
        TotRec = sx_RecCount()

        With Grid1
            .Rows.Count = 1
            If TotRec <= 0 Then ' Disabled empty file
                Call sx_CloseAll()
                Grid1.Focus()
                Exit Sub
            End If
            ' First display: the start depends on the sort order, and date order starts near the
            ' end of the file.
            If mPointer = 0 Then 'First Time 
                If mSeq = 1 Then 'Invoice Date
                    If mInvFiltro = "All" Then
                        Call sx_SetOrder(sx_TagArea("PCFFCT3"))
                        Call sx_GoBottom()
                        ' Steps back NumRows - 6 records from the last one. With 20 rows that is
                        ' 14 steps, so the last 15 records are shown before the end is reached.
                        For I = 1 To NumRows - 6
                            Call sx_Skip(-1)
                        Next
                        mPointer = sx_RecNo()
                    Else
                        Call sx_SetOrder(sx_TagArea("PCFFCT3"))
                        Call sx_GoBottom()
                        ' With a type filter, walks back from the end to the newest record of that
                        ' type, then steps back the same number of rows from it.
                        Do While Not sx_Bof()
                            If sx_GetString("F_TYPE") = mFiltro Then
                                For I = 1 To NumRows - 6
                                    Call sx_Skip(-1)
                                Next
                                mPointer = sx_RecNo()
                                Exit Do
                            End If
                            Call sx_Skip(-1)
                        Loop
                    End If

                    ' The scroll thumb goes to the bottom to match a start at the end of the file.
                    VScroll1.Value = VScroll1.Maximum

                ElseIf mSeq = 2 Then 'Number
                    If mInvFiltro = "All" Then
                        Call sx_GoTop()
                        mPointer = sx_RecNo()
                    Else
                        'Seek
                        Call sx_SetOrder(sx_TagArea("PCFFCTD"))
                        ' The type-keyed index finds the first record of the filtered type, then
                        ' the number index is restored so the rows that follow are in number
                        ' order.
                        Call sx_Seek(mFiltro)
                        mPointer = sx_RecNo()
                        Call sx_SetOrder(sx_TagArea("PCFFCT1"))
                    End If
                    VScroll1.Value = VScroll1.Minimum

                ElseIf mSeq = 3 Then 'Name
                    If mInvFiltro = "All" Then
                        Call sx_GoTop()
                        mPointer = sx_RecNo()
                    Else
                        'First Record in specified filter

                        Call sx_SetOrder(sx_TagArea("PCFFCTC"))
                        ' Same method as for number order, using the type index for name order and
                        ' then restoring the name index.
                        Call sx_Seek(mFiltro)
                        mPointer = sx_RecNo()
                        Call sx_SetOrder(sx_TagArea("PCFFCT2"))
                    End If
                    VScroll1.Value = VScroll1.Minimum

                End If
            Else 'After the First Time
                ' After a scroll, the stored key is looked up in the current order and the record
                ' found becomes the new mPointer.
                If mAfterScroll = True Then
                    If mSeq = 1 Then 'Date
                        ' Soft seek is on only for this date seek and is reset right after, so the
                        ' number and name seeks run without it.
                        Call sx_SetSoftSeek(-1)
                        Call sx_Seek(mSearchDate)
                        Call sx_SetSoftSeek(0)

                        'Try to find First Record by filter
                        If mFiltro <> "" Then
                            ' Walks forward until the record type matches the filter or the end is
                            ' reached.
                            Do While sx_GetString("F_TYPE") <> mFiltro And sx_Eof() = 0
                                Call sx_Skip(1)
                            Loop
                        End If
                        mPointer = sx_RecNo()
                    ElseIf mSeq = 2 Then
                        Call sx_Seek(mSearchNumber)
                        ' When the number is not found, a message is shown and mPointer keeps its
                        ' old value.
                        If sx_Eof() = True Then
                            MsgBox("Não pertence ao conjunto seleccionado", MsgBoxStyle.Information)
                        Else
                            mPointer = sx_RecNo()
                        End If

                    ElseIf mSeq = 3 Then

                        'Goto First Record
                        Call sx_Seek(mSearchClient)


                        'mFiltro = Type Selected
                        If mFiltro <> "" Then
                            ' With a type filter, moves forward from the client found while the
                            ' type, the client and the end test all allow it.
                            Do While sx_GetString("F_TYPE") <> mFiltro And sx_GetString("F_CLIENT") <> mSearchClient And sx_Eof() = 0
                                Call sx_Skip(1)
                            Loop
                        End If
                        mPointer = sx_RecNo()
                    End If
                    mAfterScroll = False
                End If
                ' Every branch ends positioned at mPointer, the first record drawn.
                Call sx_Go(CInt(mPointer))

            End If
        End With

        With Grid1

            ' Red text is for rows whose stock type is not "S", and black text for "S".
            .Styles.Add("NoStock").ForeColor = Color.Red
            .Styles.Add("Stock").ForeColor = Color.Black

            ' Pale red background marks documents with status "D".
            Dim tsAn As CellStyle = .Styles.Add("Anuladas")
            tsAn.ForeColor = Color.Black
            tsAn.BackColor = Color.MistyRose

            Dim tsNor As CellStyle = .Styles.Add("Abertas")
            tsNor.ForeColor = Color.Black
            tsNor.BackColor = Color.Honeydew

            For I = 1 To NumRows
                ' Filling stops at the end of the data, so the last page can be shorter than
                ' NumRows.
                If sx_Eof() Or I > NumRows Then
                    Exit For
                End If

                mStatus = sx_GetString("F_STATUS")

                mStockTp = sx_GetString("F_STOCK_TP")

                If sx_GetString("F_TYPE") = "P" Then
                    mTotLiq = sx_GetDouble("F_TOTLIQ")
                Else
                    mTotLiq = sx_GetDouble("F_TOTLIQ")
                End If

                ' Totals in other currencies are converted with the stored rate. Example: 100 with
                ' F_CAMBIO 1.25 is shown as 80.
                If sx_GetString("F_MOEDA") <> "EUR" Then mTotLiq = mTotLiq / sx_GetDouble("F_CAMBIO")

                ' The line starts with a tab so the first field goes into the column after the row
                ' header, and each tab moves to the next column.
                mShowLine = vbTab

                mShowLine = mShowLine & sx_GetString("F_TYPE") & vbTab
                mShowLine = mShowLine & sx_GetString("F_CLIENT") & vbTab

                mShowLine = mShowLine & xx_GetDateString("F_INV_DT") & vbTab

                mShowLine = mShowLine & sx_GetString("F_NUMBER") & vbTab

                mShowLine = mShowLine & sx_GetString("F_NAME") & vbTab

                mShowLine = mShowLine & sx_GetString("F_STATUS") & vbTab
                mShowLine = mShowLine & sx_GetString("F_DEPT") & vbTab
                mShowLine = mShowLine & sx_GetString("F_VEND") & vbTab
                mShowLine = mShowLine & sx_GetString("F_LOCAL") & vbTab
                mShowLine = mShowLine & mTotLiq & vbTab

                If sx_GetString("F_MOEDA") <> "EUR" Then
                    ' For non-EUR documents, the reference column is prefixed with the currency
                    ' and the original amount, formatted with thousands separators and two
                    ' decimals.
                    Dim mTotLiqForex = Trim(Format(sx_GetDouble("F_TOTLIQ"), "##,###,##0.00"))
                    mShowLine = mShowLine & "Fatura em " & sx_GetString("F_MOEDA") & " (" & mTotLiqForex & ") " & sx_GetString("F_REF") & vbTab
                Else
                    mShowLine = mShowLine & (sx_GetString("F_REF") & vbTab)
                End If

                ' The record number goes in the last column, which xDecideWhatToDo reads to reopen
                ' the selected record.
                mShowLine = mShowLine & sx_RecNo()

                .AddItem(mShowLine)

                ' Status "D" takes priority over the stock colouring.
                If mStatus = "D" Then
                    .Rows(I).Style = .Styles("Anuladas")
                Else
                    If mStockTp = "S" Then
                        .Rows(I).Style = .Styles("Stock")
                    Else
                        .Rows(I).Style = .Styles("NoStock")
                    End If
                End If

                .Rows(I).HeightDisplay = CInt(mRowHeightPOS)
                ' Moves to the next record for the next grid row.
                Call sx_Skip(1)
            Next
        End With

        Call sx_CloseAll()
        Grid1.Focus()

    End Sub
#End Region

    ''' <summary>
    ''' Moves forward one screen. It reopens the table with the same order and type filter, starts
    ''' at mPointer, skips NumRows records and redraws from there when the end has not been reached.
    ''' </summary>
    Private Sub Page_Down()
        Dim mFiltro As Object
        Dim I As Object
        Call LasernetX.XUSE(fPCFFCT, "SHARE")
        Select Case mSeq
            Case 1 : Call sx_SetOrder(sx_TagArea("PCFFCT3"))
            Case 2 : Call sx_SetOrder(sx_TagArea("PCFFCT1"))
            Case 3 : Call sx_SetOrder(sx_TagArea("PCFFCT2"))
        End Select
        mFiltro = ""
        If mInvFiltro = "All" Then
            mFiltro = ""
        ElseIf mInvFiltro = "Inv" Then
            mFiltro = "F_TYPE $ 'F'"
        ElseIf mInvFiltro = "VD" Then
            mFiltro = "F_TYPE $ '$'"
        ElseIf mInvFiltro = "GR" Then
            mFiltro = "F_TYPE $ 'G'"
        ElseIf mInvFiltro = "NC" Then
            mFiltro = "F_TYPE $ 'C'"
        ElseIf mInvFiltro = "ND" Then
            mFiltro = "F_TYPE $ 'D'"
        ElseIf mInvFiltro = "FP" Then
            mFiltro = "F_TYPE $ 'P'"
        ElseIf mInvFiltro = "GT" Then
            mFiltro = "F_TYPE $ 'T'"
        End If
        Call sx_Query(mFiltro)

        ' Starts from the first record currently shown.
        Call sx_Go(CInt(mPointer))

        For I = 1 To NumRows
            Call sx_Skip(1)
        Next
        ' When the skips reach the end, mPointer stays the same and only the end-of-file message
        ' is shown.
        If Not sx_Eof() Then
            mPointer = sx_RecNo()
            ' The table is closed before Show_Data, which opens it again itself.
            Call sx_Close()
            Cursor = Cursors.Default
            Show_Data()
        Else
            Call sx_Close()
            Cursor = Cursors.Default
            MsgBox(xLang("Fim do ficheiro", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "Lasernet 2000")
        End If
    End Sub


    ''' <summary>
    ''' Moves back one screen the same way, skipping NumRows records backwards from mPointer.
    ''' </summary>
    Private Sub Page_Up()

        Dim mFiltro As Object
        Dim I As Object
        Call LasernetX.XUSE(fPCFFCT, "SHARE")
        Select Case mSeq
            Case 1 : Call sx_SetOrder(sx_TagArea("PCFFCT3"))
            Case 2 : Call sx_SetOrder(sx_TagArea("PCFFCT1"))
            Case 3 : Call sx_SetOrder(sx_TagArea("PCFFCT2"))
        End Select
        mFiltro = ""
        If mInvFiltro = "All" Then
            mFiltro = ""
        ElseIf mInvFiltro = "Inv" Then
            mFiltro = "F_TYPE $ 'F'"
        ElseIf mInvFiltro = "VD" Then
            mFiltro = "F_TYPE $ '$'"
        ElseIf mInvFiltro = "GR" Then
            mFiltro = "F_TYPE $ 'G'"
        ElseIf mInvFiltro = "NC" Then
            mFiltro = "F_TYPE $ 'C'"
        ElseIf mInvFiltro = "ND" Then
            mFiltro = "F_TYPE $ 'D'"
        ElseIf mInvFiltro = "FP" Then
            mFiltro = "F_TYPE $ 'P'"
        ElseIf mInvFiltro = "GT" Then
            mFiltro = "F_TYPE $ 'T'"
        End If
        Call sx_Query(mFiltro)

        Call sx_Go(CInt(mPointer))

        For I = 1 To NumRows
            Call sx_Skip(-1)
        Next

        ' A full page was available, so the record reached becomes the new top row.
        If Not sx_Bof() Then
            mPointer = sx_RecNo()
            Call sx_Close()
            Show_Data()
            Cursor = Cursors.Default
        Else
            ' The start was hit partway through, so the view snaps to the first record; the
            ' message appears only when the top was already at that position.
            If mPointer <> sx_RecNo() Then
                Call sx_GoTop()
                mPointer = sx_RecNo()
                Call sx_Close()
                Show_Data()
            Else
                Call sx_Close()
                MsgBox(xLang("Inicio do ficheiro", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "Lasernet 2000")
            End If
            Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Reads the record at the thumb position and stores its key for the next Show_Data. Nothing is
    ''' redrawn until the mouse button is released.
    ''' </summary>
    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        Dim mSearchField
        Dim mDateField
        Dim v2
        Dim Idx As Integer
        v2 = e.NewValue
        ' The scroll value is divided by 91 and rounded to two places before being passed as the
        ' view position. Example: 45 gives 0.49.
        Dim nv = Lasernet1.Round((e.NewValue) / 91, 2)
        cb = code4init()
        db = d4open(cb, fPCFFCT)

        Select Case mSeq
            Case 1 : Me.Tag = d4tag(db, "PCFFCT3")
            Case 2 : Me.Tag = d4tag(db, "PCFFCT1")
            Case 3 : Me.Tag = d4tag(db, "PCFFCT2")
        End Select

        ' Uses the same index as the current sort order, so the position matches what the grid
        ' shows.
        d4tagSelect(db, Me.Tag)
        rc = d4positionSet(db, nv)    ' Set View Pos
        mPointer = d4recNo(db)


        ' For this filter and name order a fixed key is stored instead of the record's client.
        If mInvFiltro = "VD" And mSeq = 3 Then
            Idx = d4field(db, "F_NAME") : f4str(Idx)
            mSearchField = "99999999"
        Else

            mDateField = ""

            Select Case mSeq
                Case 1 'Invoice Date
                    Idx = d4field(db, "F_INV_DT") : mSearchField = f4str(Idx)
                    ' The date field's raw value becomes the search key; a formatted copy is
                    ' written into mDateField.
                    Call DATE4FORMAT(mSearchField, mDateField, "DD/MM/CCYY")


                Case 2 'Number
                    Idx = d4field(db, "F_NUMBER") : mSearchField = f4str(Idx)


                Case 3 'Name
                    Idx = d4field(db, "F_CLIENT") : mSearchField = f4str(Idx)
                    Idx = d4field(db, "F_NAME") : f4str(Idx)

            End Select
        End If
        ' Opened and closed within this handler, separately from the sx_ calls used elsewhere.
        rc = code4initUndo(cb)

        If mSeq = 1 Then
            mSearchDate = mSearchField
        ElseIf mSeq = 2 Then
            mSearchNumber = mSearchField 'Facilitate Search
        ElseIf mSeq = 3 Then
            mSearchClient = mSearchField 'Facilitate Search
        End If

        ' Makes the next Show_Data seek the key that was just stored.
        mAfterScroll = True
    End Sub

    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        Show_Data()
    End Sub

    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        If e.Tool.Key = "Clientes" Then 'Visualiza Clientes
            MsgBox("Visualiza lista de Clientes")

        ElseIf e.Tool.Key = "Stocks" Then 'Visualiza Artigos
            MsgBox("Visualiza lista de Artigos")

        ElseIf e.Tool.Key = "Menu" Then 'Visualiza Menu Opções
            ' Menu, Pg Up, Pg Dn and New act at once; View and Print only switch the grid into
            ' selection mode.
            ContextMenuStrip1.Show()

        ElseIf e.Tool.Key = "Pg Up" Then 'Pg Up
            Call Page_Up()

        ElseIf e.Tool.Key = "Pg Dn" Then 'Pg Dn
            Call Page_Down()

        ElseIf e.Tool.Key = "New" Then  'Nova Guia

            Dim frmPOS As New Teste_11_POS_New
            frmPOS.ShowDialog()

        ElseIf e.Tool.Key = "ViewVenda" Then 'Vêr

            ' Selection mode shows the highlight and a green focus cell; mFunction records what
            ' Enter or a double-click will do.
            Grid1.HighLight = HighLightEnum.WithFocus
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "View Doc"
            mGridActive = True

        ElseIf e.Tool.Key = "PrintVenda" Then 'Imprimir

            Grid1.HighLight = HighLightEnum.WithFocus
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Print Doc"
            mGridActive = True

        ElseIf e.Tool.Key = "Saída" Then 'Saida

            ' Closes this form.
            Me.Dispose()

        Else
            MsgBox("Opção inválida " & e.Tool.Key)
            Exit Sub
        End If
    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        Call xDecideWhatToDo()
    End Sub

    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        Dim KeyASCII As Short = Asc(e.KeyChar)

        ' Escape leaves selection mode and restores the unselected grid look.
        If KeyASCII = Keys.Escape Then 'Esc
            mGridActive = False
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow


        ElseIf e.KeyChar = "/" Then
            ' "/" opens the options menu at a fixed point on the form.
            ContextMenuStrip1.Show(Me, New Point(550, 300))


        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then
            Dim frmPOS As New Teste_11_POS_New
            frmPOS.ShowDialog()

        ElseIf e.KeyChar = "V" Or e.KeyChar = "v" Then
            Grid1.HighLight = HighLightEnum.WithFocus
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "View Doc"
            mGridActive = True

        ElseIf e.KeyChar = "I" Or e.KeyChar = "i" Then
            Grid1.HighLight = HighLightEnum.WithFocus
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Print Doc"
            mGridActive = True

        ElseIf KeyASCII = Keys.Enter Then
            If mGridActive = True Then
                Call xDecideWhatToDo()
            End If
        End If

    End Sub

    Private Sub Grid1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Grid1.MouseUp
        ' A right-click also leaves selection mode, like Escape.
        If mGridActive = True And e.Button = System.Windows.Forms.MouseButtons.Right Then
            mGridActive = False
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        End If

    End Sub

    ''' <summary>
    ''' Used by double-click and Enter. Only in selection mode, it takes the record number from the
    ''' selected row's last column, reopens that record, copies its key fields and leaves selection
    ''' mode.
    ''' </summary>
    Private Function xDecideWhatToDo()
        If mGridActive = True Then 'Escape Key added
            ' The fixed header row has no record number.
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            mPointer1 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False
            Dim mRefreshGrid = False
            Call LasernetX.XUSE(fPCFFCT, "SHARE")
            ' Both start and end flags set means the table has no records.
            If sx_Bof() And sx_Eof() Then
                Call sx_Close()
                MsgBox(xLang("Ficheiro vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                Exit Function
            End If
            Call sx_Go(CInt(mPointer1))

            ' Fields are copied into variables before the table is closed.
            mCliCode = sx_GetString("F_CLIENT")
            mNumber = Trim(sx_GetString("F_NUMBER"))
            mType = sx_GetString("F_TYPE")
            mDocTp = mType
            mStatus = sx_GetString("F_STATUS")
            mInvDt = xx_GetDateString("F_INV_DT")
            mTotLiq = sx_GetDouble("F_TOTLIQ")
            Call sx_Close()

            ' Any mode other than View or Print shows a "not defined" message.
            If mFunction <> "Print Doc" Then   'Preview
                If mFunction <> "View Doc" Then 'Preview
                    MsgBox(mFunction & xLang(" não definida", " not defined", "no esta definida", "???"))
                End If

            End If

            ' Show_Data runs only when mRefreshGrid is set to True.
            If mRefreshGrid = True Then
                Call Show_Data()
            End If

        End If


    End Function
End Class
