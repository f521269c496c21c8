' Sets up the invoice list form (PCF180_Lista) and fills its grid one page at a time from the
' fPCFFCT table through the Apollo sx_ calls. Load applies the user's access settings to the
' navigator groups, context menu, toolbar and invoice format options. It then sets mFormLoaded so
' that Grid1_SizeChanged can work out how many rows fit and call Show_Data. Show_Data reopens the
' table on each call and picks an index from mSeq and a type filter from mInvFiltro. It finds the
' page start from mPointer, or from a pending search when mAfterScroll is set, writes one grid row
' per record and then closes the tables.
Imports Infragistics.Win.UltraWinToolbars
Imports Apollo.ApolloAPI

Partial Public Class PCF180_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load runs the setup in order, and later blocks overwrite earlier ones: the mOperType =
    ''' "Limitado" block runs last, so a limited operator ends with its settings whatever the
    ''' earlier flags set.
    ''' </summary>
    Private Sub PCF180_Lista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NicePanel5.Visible = False
        mModulo = "PCF180"
        xSetTooltips()
        xProfileUpd()
        StatusBar1.Panels("Version").Text = mVersion
        StatusBar1.Panels("Licence").Text = "Licenciado a: " & Trim(mCompany)
        StatusBar1.Panels("Copyright").Text = mCopyright
        ' Only the fixed header row is kept, and rows are added later by Show_Data; the grid shows
        ' only a horizontal scrollbar because vertical paging goes through VScroll1 and mPointer.
        Grid1.Rows.Count = 1
        Grid1.Rows.MinSize = 21
        Grid1.AllowEditing = False
        Grid1.AllowSorting = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Horizontal
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False
        Grid1.ExtendLastCol = True
        ' From here on Grid1_SizeChanged reloads the page; before this point a resize does
        ' nothing.
        mFormLoaded = True
        xDefineAcessos()
        eBar.Width = 188
        eBar.Groups(0).Select()
        ' A tab whose access code is "AD" loses its navigator group; mTab4 and mTab8 each remove
        ' two groups.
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
        If mTab10 = "AD" Then eBar.Groups.Remove(Group10)
        ' With mPointer at 0, mSeq at 1 and mInvFiltro at "All", the next Show_Data opens on the
        ' last page in PCFFCT3 order with no type filter.
        mPointer = 0
        mSeq = 1
        mInvFiltro = "All"
        Me.MaximizeBox = True
        ' Sent to the back, the status bar is docked first and so below the sizer, not over the
        ' navigator's last group.
        StatusBar1.SendToBack()
        Me.Refresh()

        '-------- PERMITE/INSIBE IMPRESSÃO DE DOCUMENTOS -------
        If mAutorizaRentabilidades = "N" Then
            ' Items 12 and 13 are set here but decided again by the mTab4 block below, and item 1
            ' is enabled here but disabled again when printing is not allowed.
            MainMenu01.Tools(0).SharedProps.Enabled = False
            Context180X.Items(0).Enabled = False
            Context180X.Items(1).Enabled = True
            Context180X.Items(3).Enabled = False
            Context180X.Items(5).Enabled = False
            Context180X.Items(6).Enabled = False
            Context180X.Items(8).Enabled = True
            Context180X.Items(9).Enabled = True
            Context180X.Items(10).Enabled = False
            Context180X.Items(12).Enabled = True
            Context180X.Items(13).Enabled = True
            Context180X.Items(14).Enabled = True
            Context180X.Items(15).Enabled = False
            '-------------------------------------------CALC CONTEXT
            Toolbar1.Tools("Orç Rápido").SharedProps.Enabled = False
            Toolbar1.Tools("Scanner").SharedProps.Enabled = False
            Toolbar1.Tools("CRM").SharedProps.Enabled = False
            Toolbar1.Tools("Vendas").SharedProps.Enabled = False
            Toolbar1.Tools("Totais").SharedProps.Enabled = False
        End If
        ' Runs after the block above, so a "N" here disables item 1 even when that block enabled
        ' it.
        If mAutorizaPrint = "N" Then
            MainMenu01.Tools(0).SharedProps.Enabled = False
            Context180X.Items(1).Enabled = False
        End If

        If mTab4 = "AD" Then
            Context180X.Items(12).Enabled = False
            Context180X.Items(13).Enabled = False
        Else
            Context180X.Items(12).Enabled = True
            Context180X.Items(13).Enabled = True
        End If
        ' Limited operators also lose items 12 to 14 and the "Assinatura" tool, which the blocks
        ' above leave alone.
        If mOperType = "Limitado" Then
            MainMenu01.Tools(0).SharedProps.Enabled = False
            Context180X.Items(0).Enabled = False
            Context180X.Items(1).Enabled = True
            Context180X.Items(3).Enabled = False
            Context180X.Items(5).Enabled = False
            Context180X.Items(6).Enabled = False
            Context180X.Items(8).Enabled = True
            Context180X.Items(9).Enabled = True
            Context180X.Items(10).Enabled = False
            Context180X.Items(12).Enabled = False
            Context180X.Items(13).Enabled = False
            Context180X.Items(14).Enabled = False
            Context180X.Items(15).Enabled = False
            '-------------------------------------------CALC CONTEXT
            Toolbar1.Tools("Orç Rápido").SharedProps.Enabled = False
            Toolbar1.Tools("Scanner").SharedProps.Enabled = False
            Toolbar1.Tools("CRM").SharedProps.Enabled = False
            Toolbar1.Tools("Vendas").SharedProps.Enabled = False
            Toolbar1.Tools("Totais").SharedProps.Enabled = False
            Toolbar1.Tools("Assinatura").SharedProps.Enabled = False
        End If
        ' For "ANG" only format 1 stays visible and is forced, with two copies; other countries
        ' take the format from mFormatoFatura ("1" to "4", anything else falls back to 1) and
        ' three copies.
        If mUserCountry = "ANG" Then
            rbFormat2.Visible = False
            rbFormat3.Visible = False
            rbFormat4.Visible = False
            rbFormat1.Checked = True
            sCopias.Text = 2
        Else
            If mFormatoFatura = "1" Then
                rbFormat1.Checked = True
            ElseIf mFormatoFatura = "2" Then
                rbFormat2.Checked = True
            ElseIf mFormatoFatura = "3" Then
                rbFormat3.Checked = True
            ElseIf mFormatoFatura = "4" Then
                rbFormat4.Checked = True
            Else
                rbFormat1.Checked = True
            End If
            sCopias.Text = 3
        End If

        ' The first four characters of DTOS(Today) are compared as text with "2010"; when later,
        ' context item 4 is hidden.
        If Mid(DTOS(Today), 1, 4) > "2010" Then
            Context180X.Items(4).Visible = False
        End If
        If System.IO.File.Exists("E:\NOVOS.DBF") Then

        End If
    End Sub

    Private Sub Grid1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.SizeChanged
        ' Skipped until Load has set mFormLoaded, and while Show_Data clears it briefly.
        If mFormLoaded = True Then
            If Grid1.Rows.Count > 1 Then
                ' Fits whole rows plus 0.2 each into the grid height and keeps one row for the
                ' header; e.g. height 400, rows 21: 400 / 21.2 = 18.87, CInt gives 19, so NumRows
                ' is 18.
                NumRows = CInt(Grid1.Height / (Grid1.Rows(1).HeightDisplay + 0.2)) - 1
                Dim RowsSize = Grid1.Height - (NumRows * (Grid1.Rows(1).HeightDisplay + 0.2))
                ' The remaining height (400 - 18 × 21.2 = 18.4 in the example) goes to the header
                ' row, so the data rows fill the grid exactly.
                Grid1.Rows(0).HeightDisplay = RowsSize
            Else
                ' With no data row yet to measure, the row count comes from mGridFactor instead.
                NumRows = Grid1.Height / mGridFactor
            End If
            Show_Data()
        End If
    End Sub

    ''' <summary>
    ''' Fills at most NumRows grid rows starting at the record held in mPointer, and leaves the
    ''' table closed when done.
    ''' </summary>
    Private Sub Show_Data()
        Dim mInvFiltroType As Object
        Dim iCont As Integer
        Dim iRow As Integer
        Dim mLista As String

        ' Grid1 fills the form (Dock Fill), so its height is not set to the rows here: the layout gave it back at
        ' once, and under Mono each height set came back later as a resize of its own, reloading the page without end.
        mFormLoaded = False
        ' A visible horizontal scrollbar covers the bottom row, so one fewer row is filled.
        If Grid1.ScrollBarsVisible = ScrollBars.Horizontal Then NumRows = NumRows - 1
        mFormLoaded = True

        ' The table is opened again here because the end of this method closes every table with
        ' sx_CloseAll.
        XUSE(fPCFFCT, "SHARE")
        ' mSeq 1 is the date order (searched with mSearchDate), 2 the number order (mSearchNumber)
        ' and 3 the client order (mSearchClient).
        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFFCT3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFFCT1"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFFCT2"))
        End Select
        ' Each filter code sets an F_TYPE query and keeps the type letter in mInvFiltroType for
        ' the seeks below; "All" clears the query and leaves the letter empty.
        If mInvFiltro = "All" Then
            mInvFiltroType = ""
            sx_Query("")
        ElseIf mInvFiltro = "Inv" Then
            Dim mFilterStr = "F_TYPE = 'F'"
            mInvFiltroType = "F"
            sx_Query(mFilterStr)
        ElseIf mInvFiltro = "VD" Then
            Dim mFilterStr = "F_TYPE = '$'"
            mInvFiltroType = "$"
            sx_Query(mFilterStr)
        ElseIf mInvFiltro = "GR" Then
            Dim mFilterStr = "F_TYPE = 'G'"
            mInvFiltroType = "G"
            sx_Query(mFilterStr)
        ElseIf mInvFiltro = "NC" Then
            Dim mFilterStr = "F_TYPE = 'C'"
            mInvFiltroType = "C"
            sx_Query(mFilterStr)
        ElseIf mInvFiltro = "ND" Then
            Dim mFilterStr = "F_TYPE = 'D'"
            mInvFiltroType = "D"
            sx_Query(mFilterStr)
        ElseIf mInvFiltro = "FP" Then
            Dim mFilterStr = "F_TYPE = 'P'"
            mInvFiltroType = "P"
            sx_Query(mFilterStr)
        ElseIf mInvFiltro = "GT" Then
            Dim mFilterStr = "F_TYPE = 'T'"
            mInvFiltroType = "T"
            sx_Query(mFilterStr)
        End If
        ' The count is taken under the query just set, so a filter with no matching records leaves
        ' the grid with only its header.
        TotRec = sx_RecCount()

        '-------------------------------INICIALIZA GRID-------------------------------
        Grid1.Rows.Count = 1
        If TotRec > 0 Then
            ' An mPointer of 0 means no page has been shown yet, so the start is found from the
            ' chosen order.
            If mPointer = 0 Then
                If mSeq = 1 Then
                    If mInvFiltro = "All" Then
                        sx_SetOrder(sx_TagArea("PCFFCT3"))
                        sx_GoBottom()
                        ' Steps back NumRows - 6 records from the end; with NumRows 18 the page
                        ' starts 12 records before the last one, so 13 rows are filled and five
                        ' stay empty.
                        For iCont = 1 To NumRows - 6
                            sx_Skip(-1)
                        Next iCont
                        mPointer = sx_RecNo()
                    Else
                        sx_SetOrder(sx_TagArea("PCFFCT3"))
                        sx_GoBottom()
                        ' Walks back from the end to the last record of the filtered type, then
                        ' steps back from there the same way.
                        While Not sx_Bof()
                            If sx_GetString("F_TYPE") = mInvFiltroType Then
                                For iCont = 1 To NumRows - 6
                                    sx_Skip(-1)
                                Next iCont
                                mPointer = sx_RecNo()
                                Exit While
                            End If
                            sx_Skip(-1)
                        End While
                    End If
                    VScroll1.Value = VScroll1.Maximum
                ElseIf mSeq = 2 Then
                    If mInvFiltro = "All" Then
                        sx_GoTop()
                        mPointer = sx_RecNo()
                    Else
                        ' The start is taken with the PCFFCTD index on the type letter, and the
                        ' order goes back to PCFFCT1 afterwards so the rows are read in number
                        ' order from that record.
                        sx_SetOrder(sx_TagArea("PCFFCTD"))
                        sx_Seek(mInvFiltroType)
                        mPointer = sx_RecNo()
                        sx_SetOrder(sx_TagArea("PCFFCT1"))
                    End If
                    VScroll1.Value = VScroll1.Minimum
                ElseIf mSeq = 3 Then
                    If mInvFiltro = "All" Then
                        sx_GoTop()
                        mPointer = sx_RecNo()
                    Else
                        ' Same as above, with PCFFCTC for the seek and PCFFCT2 for reading.
                        sx_SetOrder(sx_TagArea("PCFFCTC"))
                        sx_Seek(mInvFiltroType)
                        mPointer = sx_RecNo()
                        sx_SetOrder(sx_TagArea("PCFFCT2"))
                    End If
                    VScroll1.Value = VScroll1.Minimum
                End If
            Else
                ' mAfterScroll marks a pending search; without one the page is redrawn from
                ' mPointer as it stands.
                If mAfterScroll = True Then
                    If mSeq = 1 Then
                        ' Soft seek is on only for this date seek, so a missing date lands on the
                        ' next record after it; it is turned off straight after so the other seeks
                        ' stay exact.
                        sx_SetSoftSeek(-1)
                        sx_Seek(mSearchDate)
                        sx_SetSoftSeek(0)
                        If sx_Eof() Then
                            ' No record of the list on or after the date: the last page is shown,
                            ' as the list opens.
                            sx_GoBottom()
                            For iCont = 1 To NumRows - 6
                                sx_Skip(-1)
                            Next iCont
                            VScroll1.Value = VScroll1.Maximum
                        ElseIf mInvFiltroType <> "" Then
                            ' Steps forward from the found date to the first record of the
                            ' filtered type, stopping at end of file.
                            Do While sx_GetString("F_TYPE") <> mInvFiltroType And sx_Eof() = 0
                                sx_Skip(1)
                            Loop
                        End If
                        mPointer = sx_RecNo()
                    ElseIf mSeq = 2 Then
                        sx_Seek(mSearchNumber)
                        ' A number not found leaves mPointer as it was, so the same page is shown
                        ' again after the message.
                        If sx_Eof() = -1 Then
                            MsgBox("Não pertence ao conjunto seleccionado", MsgBoxStyle.Information)
                        Else
                            mPointer = sx_RecNo()
                        End If
                    ElseIf mSeq = 3 Then
                        sx_Seek(mSearchClient)
                        If mInvFiltroType <> "" Then
                            Do While sx_GetString("F_TYPE") <> mInvFiltroType And sx_GetString("F_CLIENT") <> mSearchClient And sx_Eof() = 0
                                sx_Skip(1)
                            Loop
                        End If
                        mPointer = sx_RecNo()
                    End If
                    ' Cleared so that later redraws, such as after a resize, return to mPointer
                    ' without searching again.
                    mAfterScroll = False
                End If
                ' The index changes and seeks above move the cursor, so it is placed back on the
                ' page start before rows are read.
                sx_Go(mPointer)
            End If

            Grid1.Styles.Add("NoStock").ForeColor = Color.Red
            Grid1.Styles.Add("Stock").ForeColor = Color.Black

            Dim xStyle As C1.Win.C1FlexGrid.CellStyle = Grid1.Styles.Add("Anuladas")
            xStyle.ForeColor = Color.Black
            xStyle.BackColor = Color.MistyRose

            Dim oStyle As C1.Win.C1FlexGrid.CellStyle = Grid1.Styles.Add("Abertas")
            oStyle.ForeColor = Color.Black
            oStyle.BackColor = Color.Honeydew

            Dim xValor As Object
            iRow = 1
            ' The loop stops after NumRows rows or at end of file, whichever comes first; sx_Eof
            ' returns 0 while records remain.
            While sx_Eof() = 0 And iRow <= NumRows
                Dim xEstado As Object
                xEstado = sx_GetString("F_STATUS")
                mStockTp = sx_GetString("F_STOCK_TP")
                If sx_GetString("F_TYPE") = "P" Then
                    mTotLiq = sx_GetDouble("F_TOTLIQ")
                Else
                    mTotLiq = sx_GetDouble("F_TOTLIQ")
                End If
                If sx_GetString("F_MOEDA") <> "EUR" Then
                    ' Totals in any currency other than EUR are multiplied by F_CAMBIO so the
                    ' total column holds a converted value.
                    mTotLiq = mTotLiq * sx_GetDouble("F_CAMBIO")
                End If
                ' The row begins with a tab so the fixed first column stays empty; the record
                ' number goes last so a grid row can be traced back to its record.
                mLista = vbTab & sx_GetString("F_TYPE") & vbTab
                mLista = mLista & sx_GetString("F_CLIENT") & vbTab
                mLista = mLista & xx_GetDateString("F_INV_DT") & vbTab
                mLista = mLista & sx_GetString("F_NUMBER") & vbTab
                mLista = mLista & sx_GetString("F_NAME") & vbTab
                mLista = mLista & sx_GetString("F_STATUS") & vbTab
                mLista = mLista & sx_GetString("F_DEPT") & vbTab
                mLista = mLista & sx_GetString("F_VEND") & vbTab
                mLista = mLista & sx_GetString("F_LOCAL") & vbTab
                mLista = mLista & mTotLiq & vbTab
                mLista = mLista & Trim(sx_GetString("F_AT_CODE")) & vbTab
                If mUserCountry = "ANG" Then
                    ' "KZ " keeps the trailing space of the padded field, so only an exact match
                    ' counts as the local currency.
                    If sx_GetString("F_MOEDA") <> "KZ " Then
                        ' The note shows F_TOTLIQ before conversion; e.g. 1234.5 is written as
                        ' 1,234.50 using the current culture's separators.
                        xValor = Trim(Format(sx_GetDouble("F_TOTLIQ"), "##,###,##0.00"))
                        mLista = mLista & "Fatura em " & sx_GetString("F_MOEDA") & " (" & xValor & ") " & sx_GetString("F_REF") & vbTab
                    Else
                        mLista = mLista & sx_GetString("F_REF") & vbTab
                    End If
                Else
                    If sx_GetString("F_MOEDA") <> "EUR" Then
                        xValor = Trim(Format(sx_GetDouble("F_TOTLIQ"), "##,###,##0.00"))
                        mLista = mLista & "Fatura em " & sx_GetString("F_MOEDA") & " (" & xValor & ") " & sx_GetString("F_REF") & vbTab
                    Else
                        mLista = mLista & sx_GetString("F_REF") & vbTab
                    End If
                End If
                mLista = mLista & sx_RecNo()

                Grid1.AddItem(mLista)
                ' Status "D" gets the MistyRose "Anuladas" style; otherwise stock type "S" is
                ' black and every other type is red.
                If xEstado = "D" Then
                    Grid1.Rows(iRow).Style = Grid1.Styles("Anuladas")
                ElseIf mStockTp = "S" Then
                    Grid1.Rows(iRow).Style = Grid1.Styles("Stock")
                Else
                    Grid1.Rows(iRow).Style = Grid1.Styles("NoStock")
                End If

                Grid1.Rows(iRow).HeightDisplay = mRowHeight
                sx_Skip(1)
                iRow = iRow + 1
            End While
        End If

        ' All tables are closed after each page, and the next call of Show_Data opens fPCFFCT
        ' again.
        sx_CloseAll()

        Grid1.Focus()
    End Sub

End Class
