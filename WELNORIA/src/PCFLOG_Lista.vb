''' <summary>
''' Shows the log table as a paged list in Grid1, one screen of records at a time, from the table
''' opened through LasernetX.XUSE. The paging position lives in shared fields: Lasernet1.mPointer
''' holds the record number of the first row shown and Lasernet1.NumRows holds how many rows fit.
''' Show_Data reopens the table, moves to mPointer, fills the grid and closes all tables again.
''' Page_Up, Page_Down, the vertical scroll bar, grid resizing and some menu actions change mPointer
''' or NumRows and then call Show_Data. The remaining handlers open other forms modally or set
''' shared fields that other code reads.
''' </summary>
Public Class PCFLOG_Lista
    Private mAfterScroll As Boolean = False
    ''' <summary>
    ''' Stays False until Load has finished its first fill, so Grid1_SizeChanged ignores the resize
    ''' events raised while the form is laid out and maximized.
    ''' </summary>
    Private mLoaded As Boolean = False

    Private Sub PCFLOG_Lista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '''''''''''''''''''''''''''''''''''''''''''''''''''
        Lasernet1.mModulo = "PCFLOG"
        ' Sets the grid's hover help, which lists the single-key commands handled in
        ' Grid1_KeyPress.
        xSetTooltips()
        ''''''''''''''''''''''''''
        ' Read User Profile 
        '
        Call Lasernet2.xProfileUpd()

        '''''''''''''''''''''''''''''''''''''''''''''''''''
        Lasernet1.NumRows = 28
        '''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Lê LANGUAGE variable e sets prompts e menus para
        ' a lingua correcta
        Call set_prompts(Lasernet1.mLang)
        StatusBar1.Panels.Item("Version").Text = Lasernet1.mVersion
        StatusBar1.Panels.Item("Licence").Text = "Licenciado a: " & Trim(Lasernet1.mCompany)
        '''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Parametrização da FlexGrid
        Grid1.Rows.Count = 1
        Grid1.Rows.MinSize = 21
        Grid1.ExtendLastCol = True
        Grid1.AllowEditing = False
        Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        ' Only the horizontal bar is kept because the grid never holds more than one page of
        ' records; vertical movement goes through VScroll1 and the paging routines.
        Grid1.ScrollBars = ScrollBars.Horizontal
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False
        Grid1.ContextMenu = Nothing
        '''''''''''''''''''''''''''''''''''''''''''''''''''

        eBar.Groups.Item(1).Select()

        '''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Write Copyright Notice
        StatusBar1.Panels.Item("Copyright").Text = Lasernet1.mCopyright
        '''''''''''''''''''''''''''''''''''''''''''''''''''
        Lasernet1.mPointer = 0
        Lasernet1.mSeq = 1

        Me.MaximizeBox = True
        ' Any grid SizeChanged raised by maximizing is ignored here because mLoaded is still
        ' False, so the first fill uses the NumRows value of 28 set above.
        Me.WindowState = FormWindowState.Maximized
        Show_Data()
        ' From here on, resizing the grid recomputes the page size and reloads the list.
        mLoaded = True

    End Sub

    ''' <summary>
    ''' Recomputes rows per page from the grid height and gives the leftover pixels to header row 0,
    ''' so the rows fill the grid exactly. For example, height 600 and row height 21 give 600 / 21.2
    ''' = 28.3, CInt gives 28, minus 1 for the header gives 27 rows, and 600 - 27 * 21.2 = 27.6
    ''' pixels go to the header. With no data rows there is no row 1 to measure, so the fixed 20.2
    ''' per row is used instead.
    ''' </summary>
    Private Sub Grid1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.SizeChanged
        '''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Actualiza Contador de linhas
        If mLoaded Then
            If Grid1.Rows.Count > 1 Then
                ' CInt rounds to the nearest whole number instead of truncating, so 28.6 would
                ' become 29 before the header is subtracted.
                Lasernet1.NumRows = CInt(Grid1.Height / (Grid1.Rows.Item(1).HeightDisplay + 0.2)) - 1
                Dim SumRowsHeight As Object
                SumRowsHeight = Grid1.Height - (Lasernet1.NumRows * (Grid1.Rows.Item(1).HeightDisplay + 0.2))
                Grid1.Rows.Item(0).HeightDisplay = SumRowsHeight
            Else
                Lasernet1.NumRows = CInt(Grid1.Height / 20.2) - 1
            End If
            ' Reloads from the same mPointer so the top record stays put and only the number of
            ' rows changes.
            Show_Data()
        End If
        '''''''''''''''''''''''''''''''''''''''''''''''''''
    End Sub

    ''' <summary>
    ''' Fills the grid with up to NumRows records, starting at mPointer. Each row is built as one
    ''' tab-separated string, and its last column holds the record number. The method leaves every
    ''' table closed, so callers that position the table themselves must close it before calling
    ''' here.
    ''' </summary>
    Private Sub Show_Data()

        Dim xLOG As Object
        ' The sx_ calls that follow act on the table opened here in shared mode.
        xLOG = LasernetX.XUSE(Lasernet1.fPCFLOG, "SHARE")
        Dim mSymbol As Object
        Dim mWhere As Object
        Dim d_Text As String


        ' Picks the filter expression: "All" sets no filter, "Adm" keeps H_MASTER = 'XX', and
        ' "Std" keeps the rest ('#' is the xBase not-equal operator).
        Select Case mWhere
            Case "All"
                mSymbol = ""
                Apollo.ApolloAPI.sx_Query(CStr(mSymbol))
            Case "Adm"
                mSymbol = "H_MASTER = 'XX'"
                Apollo.ApolloAPI.sx_Query(CStr(mSymbol))
            Case "Std"
                mSymbol = "H_MASTER # 'XX'"
                Apollo.ApolloAPI.sx_Query(CStr(mSymbol))
        End Select

        ' TotRec is also read by VScroll1_Scroll to turn the thumb position into a record offset.
        Lasernet1.TotRec = Apollo.ApolloAPI.sx_RecCount
        ' Keeps only the fixed header row, so AddItem appends data rows starting at row 1.
        Grid1.Rows.Count = 1

        If Lasernet1.TotRec > 0 Then
            ' Stores the first record's number so later paging can step from it, and puts the
            ' scroll thumb back at the top.
            If Lasernet1.mPointer = 0 Then
                Apollo.ApolloAPI.sx_GoTop()
                Lasernet1.mPointer = Apollo.ApolloAPI.sx_RecNo
                VScroll1.Value = VScroll1.Minimum
            Else
                ' Jumps straight to the record number saved by an earlier fill, paging step or
                ' scroll.
                Apollo.ApolloAPI.sx_Go(Lasernet1.mPointer)
            End If

            ' The loop stops at end of file, so the last page can hold fewer than NumRows rows.
            For i As Integer = 1 To Lasernet1.NumRows
                If Apollo.ApolloAPI.sx_Eof <> 0 Then
                    Exit For
                End If

                ' The leading tab leaves column 0 empty so the fields start in column 1.
                d_Text = vbTab
                d_Text = d_Text & Lasernet4.xx_GetDateString("H_DATE") & vbTab
                d_Text += Apollo.ApolloAPI.sx_GetString("H_TIME") & vbTab
                d_Text += Apollo.ApolloAPI.sx_GetString("H_OPER") & vbTab
                d_Text += Apollo.ApolloAPI.sx_GetString("H_SYST") & vbTab
                d_Text += Apollo.ApolloAPI.sx_GetString("H_ACTION") & vbTab
                d_Text += Apollo.ApolloAPI.sx_GetString("H_OBJECT") & vbTab
                d_Text += Apollo.ApolloAPI.sx_GetString("H_DOCUM") & vbTab
                d_Text += Apollo.ApolloAPI.sx_GetString("H_CLIFOR") & vbTab
                d_Text += Apollo.ApolloAPI.sx_GetString("H_PRODUCT") & vbTab
                d_Text += Apollo.ApolloAPI.sx_GetString("H_ACTV") & vbTab
                ' The record number is appended without a trailing tab so it lands in the last
                ' column; xDecideWhatToDo reads it back from Cols.Count - 1, so it must stay last.
                d_Text &= Apollo.ApolloAPI.sx_RecNo

                Grid1.AddItem(d_Text)
                Apollo.ApolloAPI.sx_Skip(1)
            Next i
        End If

        ' Closes every open table, which is why each navigation routine reopens the table with
        ' XUSE before it positions.
        Apollo.ApolloAPI.sx_CloseAll()
        ' Focus returns to the grid so its KeyDown and KeyPress handlers keep receiving keys for
        ' paging and commands.
        Grid1.Focus()

    End Sub

    ''' <summary>
    ''' Moves forward one page: it reopens and filters the table, goes to mPointer and skips NumRows
    ''' records. For example, top record 101 and 27 rows per page (no filter, natural order) land on
    ''' record 128, which becomes the new top. If the skip runs off the end, mPointer is left
    ''' unchanged and an end-of-file message is shown.
    ''' </summary>
    Private Sub Page_Down()
        Me.Cursor = Cursors.WaitCursor

        Dim xLOG As Object
        xLOG = LasernetX.XUSE(Lasernet1.fPCFLOG, "SHARE")
        Dim mSymbol As Object
        Dim mWhere As Object
        Dim i As Object

        Select Case mWhere
            Case "All"
                mSymbol = ""
            Case "A"
                mSymbol = "H_MASTER = 'XX'"
            Case "S"
                mSymbol = "H_GRUPO # 'XX'"
        End Select

        ' An empty expression leaves the table unfiltered.
        Apollo.ApolloAPI.sx_Query(CStr(mSymbol))

        Apollo.ApolloAPI.sx_Go(Lasernet1.mPointer)

        For i = 1 To Lasernet1.NumRows
            Apollo.ApolloAPI.sx_Skip(1)
        Next i

        If Not Apollo.ApolloAPI.sx_Eof Then
            Lasernet1.mPointer = Apollo.ApolloAPI.sx_RecNo
            ' The table is closed before Show_Data, which opens it again itself.
            Apollo.ApolloAPI.sx_Close()
            Me.Cursor = Cursors.Default
            Show_Data()
        Else
            Apollo.ApolloAPI.sx_Close()
            Me.Cursor = Cursors.Default
            MsgBox(Lasernet1.xLang("Fim do ficheiro", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "Lasernet 2000")
        End If

    End Sub

    ''' <summary>
    ''' Moves back one page by skipping NumRows records back from mPointer. If the skip stays inside
    ''' the file, the record reached becomes the new top. If it hits the beginning and the current
    ''' top is not the first record, the list jumps to the first record. For example, top record 10
    ''' with 27 rows per page ends on record 1. Only when the top is already the first record is the
    ''' message shown.
    ''' </summary>
    Private Sub Page_Up()
        Me.Cursor = Cursors.WaitCursor

        Dim xLOG As Object
        xLOG = LasernetX.XUSE(Lasernet1.fPCFLOG, "SHARE")
        Dim mSymbol As Object
        Dim mWhere As Object
        Dim i As Object

        Select Case mWhere
            Case "All"
                mSymbol = ""
            Case "A"
                mSymbol = "H_MASTER = 'XX'"
            Case "S"
                mSymbol = "H_GRUPO # 'XX'"
        End Select

        Apollo.ApolloAPI.sx_Query(CStr(mSymbol))

        Apollo.ApolloAPI.sx_Go(Lasernet1.mPointer)

        For i = 1 To Lasernet1.NumRows
            Apollo.ApolloAPI.sx_Skip(-1)
        Next i

        If Not Apollo.ApolloAPI.sx_Bof Then
            Lasernet1.mPointer = Apollo.ApolloAPI.sx_RecNo
            Apollo.ApolloAPI.sx_Close()
            Show_Data()
            ' The cursor is reset here because Exit Sub skips the reset at the end of the method.
            Me.Cursor = Cursors.Default
            Exit Sub
        Else
            ' After running past the beginning, the current record is the first one, so the two
            ' match only when the page already starts at the top.
            If Lasernet1.mPointer <> Apollo.ApolloAPI.sx_RecNo Then
                Apollo.ApolloAPI.sx_GoTop()
                Lasernet1.mPointer = Apollo.ApolloAPI.sx_RecNo
                Apollo.ApolloAPI.sx_Close()
                Show_Data()
            Else
                Apollo.ApolloAPI.sx_Close()
                MsgBox(Lasernet1.xLang("Inicio do ficheiro", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "Lasernet 2000")
            End If
        End If

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Redraws from whatever mPointer the last Scroll event left, once the thumb is released.
    ''' </summary>
    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp

        Show_Data()

    End Sub

    Private Sub VScroll1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll

        Dim XX As Object
        ' Turns the thumb value into a number of records to skip from the top. For example, with
        ' TotRec 910 and NewValue 45 the result is 45 * 910 / 91 = 450, minus 1 gives 449, so the
        ' record in position 450 becomes the new top.
        XX = Int(e.NewValue * Lasernet1.TotRec / 91) - 1

        Dim xLOG As Object
        xLOG = LasernetX.XUSE(Lasernet1.fPCFLOG, "SHARE")

        Apollo.ApolloAPI.sx_GoTop()
        Apollo.ApolloAPI.sx_Skip(CInt(XX))
        Lasernet1.mPointer = Apollo.ApolloAPI.sx_RecNo

        ' XX is reused to hold the H_NAME text shown in the scroll bar's tooltip while dragging.
        XX = Apollo.ApolloAPI.sx_GetString("H_NAME")
        ToolTip1.SetToolTip(VScroll1, CStr(XX))

        Apollo.ApolloAPI.sx_Close()

        Show_Data()

    End Sub

    ''' <summary>
    ''' PageUp and PageDown page through the table instead of the grid's own rows, since the grid
    ''' holds only one page. Up on the top row wraps the selection to the bottom row and marks the
    ''' key handled. Down on the bottom row selects row 0 but leaves e.Handled False.
    ''' </summary>
    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown

        If e.KeyCode = Keys.PageUp Then
            Page_Up()
        ElseIf e.KeyCode = Keys.PageDown Then
            Page_Down()
        ElseIf e.KeyCode = Keys.Up Then
            If Grid1.Row = Grid1.TopRow Then
                Grid1.Row = Grid1.BottomRow
                e.Handled = True
            End If
        ElseIf e.KeyCode = Keys.Down Then
            If Grid1.Row = Grid1.BottomRow Then
                Grid1.Row = 0
            End If
        ElseIf e.Alt And e.KeyCode = Keys.O Then
        ElseIf e.Alt And e.KeyCode = Keys.A Then
            ' The current form is disposed when the new copy, shown modally, closes (under Mono a
            ' ShowDialog that follows a modal form's Dispose returns at once).
            Dim nextForm As PCFLOG_Lista = New PCFLOG_Lista
            nextForm.ShowDialog()
            Dispose()
        End If

    End Sub
    ''' <summary>
    ''' Passes the exit request to Lasernet1.Exit_Query.
    ''' </summary>
    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '''''''''''''''''''''''''''''''''''''
        ' chama rotina de fim de programa
        Call Lasernet1.Exit_Query()

    End Sub
    ''' <summary>
    ''' Dispatches main-menu tools by their Key; most cases create a new form and show it modally,
    ''' so this list waits until that form closes. Keys not listed fall to Case Else, which reports
    ''' the key with a "not defined" suffix in the current language.
    ''' </summary>
    Private Sub MainMenuOPE_ToolClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenuLOG.ToolClick
        Dim Form_Calc As PCFCAL
        Dim Form_Email As PCFEML
        Dim Form_Calend As PCFCLD
        Dim Form_Version As PCFVER
        Dim Form_Profile As PCFOPE_Profile
        Dim Form_Config As PCFCNF
        Dim Form_AddNewCli As NORVALIA_Novo
        Dim Form_AddNewForn As PCFFOR_Novo
        Dim Form_AddNewProd As PCFPRO_Novo
        Dim Form_Cli As NORVALIA
        Dim Form_Forn As PCFFOR
        Dim Form_Prod As PCFPRO_Lista
        Dim Form_TabFam As PCFTAB_Familias
        Dim Form_TabVend As PCFTAB_Vendedores
        Dim Form_TabArmaz As PCFTAB_Armazens
        Dim Form_TabDesc As PCFTAB_Descontos
        Dim Form_TabMet As PCFTAB_Metodos_Pag
        Dim Form_TabReg As PCFTAB_Regions
        Dim Form_TabTCli As PCFTAB_Tipos_Cli
        Dim Form_TabBanc As PCFTAB_Bancos
        Dim Form_TabMoed As PCFTAB_Moedas

        '''''''''''''''''''''''''''''''''''''''''
        ' Manipular menu principal
        '''''''''''''''''''''''''''''''''''''''''

        Select Case e.Tool.Key
            ''''''''''''''''''''''''''''''''''''''''''''''''
            '' Utilitários
            ''''''''''''''''''''''''''''''''''''''''''''''''
            Case "miUtilCalc"
                Form_Calc = New PCFCAL
                Form_Calc.ShowDialog()
            Case "miUtilEmail"
                ' The e-mail form opens only when mOutlookInstalled is anything other than "0".
                If Lasernet1.mOutlookInstalled = "0" Then
                    MsgBox("Esta opção necessita do MS Outlook instalado no seu computador", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                Form_Email = New PCFEML
                Form_Email.ShowDialog()
            Case "miUtilCalend"
                Form_Calend = New PCFCLD
                Form_Calend.ShowDialog()
            ' Only Portuguese changes mLang; the other language options show a message and leave
            ' mLang unchanged.
            Case "miUtilLangPort"
                Lasernet1.mLang = "p"
                Me.Refresh()    ' apanha menus e coloca-os na nova lingua
            Case "miUtilLangEng"
                MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
                Me.Refresh()    ' apanha menus e coloca-os na nova lingua
            Case "miUtilLangFre"
                MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
                Me.Refresh()    ' apanha menus e coloca-os na nova lingua
            Case "miUtilLangSpa"
                MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
                Me.Refresh()    ' apanha menus e coloca-os na nova lingua
            Case "miHelpManual"
                Help.ShowHelp(Me, Lasernet1.mHelpFile, HelpNavigator.Index)
            Case "miWebPage"
                System.Diagnostics.Process.Start("IExplore.exe", "www.vendor-homepage.example")
            Case "miHelpReadme"
                MsgBox("Read me", MsgBoxStyle.OkOnly)
            Case "miHelpVersion"
                Form_Version = New PCFVER
                Form_Version.ShowDialog()
            Case "miUtilProfile"
                Form_Profile = New PCFOPE_Profile
                Form_Profile.ShowDialog()
            Case "miUtilConfig"
                '''''''''''''''''''''''''''''
                Form_Config = New PCFCNF
                Form_Config.ShowDialog()
                '''''''''''''''''''''''''''''
                ' re-inicia pagina inicial no cap de agenda
                Lasernet1.mSeq = 1          ' set sequence number
                ' Resetting the pointer makes the Show_Data below restart from the first record
                ' once the configuration dialog has closed.
                Lasernet1.mPointer = 0      ' set pointer position
                '''''''''''''''''''''''''''''
                Call Show_Data()
            Case "miAddNewCli"
                Form_AddNewCli = New NORVALIA_Novo
                Form_AddNewCli.ShowDialog()
            Case "miAddNewForn"
                Form_AddNewForn = New PCFFOR_Novo
                Form_AddNewForn.ShowDialog()
            Case "miAddNewProd"
                Form_AddNewProd = New PCFPRO_Novo
                Form_AddNewProd.ShowDialog()
            Case "miBaseCli"
                Form_Cli = New NORVALIA
                Form_Cli.ShowDialog()
            Case "miBaseSupp"
                Form_Forn = New PCFFOR
                Form_Forn.ShowDialog()
            Case "miBaseProd"
                Form_Prod = New PCFPRO_Lista
                Form_Prod.ShowDialog()
            Case "miBaseTabFam"
                Form_TabFam = New PCFTAB_Familias
                Form_TabFam.ShowDialog()
            Case "miBaseTabVend"
                Form_TabVend = New PCFTAB_Vendedores
                Form_TabVend.ShowDialog()
            Case "miBaseTabWareh"
                Form_TabArmaz = New PCFTAB_Armazens
                Form_TabArmaz.ShowDialog()
            Case "miBaseTabDesc"
                Form_TabDesc = New PCFTAB_Descontos
                Form_TabDesc.ShowDialog()
            Case "miBaseTabMet"
                Form_TabMet = New PCFTAB_Metodos_Pag
                Form_TabMet.ShowDialog()
            Case "miBaseTabReg"
                Form_TabReg = New PCFTAB_Regions
                Form_TabReg.ShowDialog()
            Case "miBaseTabTipos"
                Form_TabTCli = New PCFTAB_Tipos_Cli
                Form_TabTCli.ShowDialog()
            Case "miBaseTabBan"
                Form_TabBanc = New PCFTAB_Bancos
                Form_TabBanc.ShowDialog()
            Case "miBaseTabMoe"
                Form_TabMoed = New PCFTAB_Moedas
                Form_TabMoed.ShowDialog()
            Case "miHelpReadme"
                MsgBox("Read Me here")
            Case Else
                ' xLang takes its texts in the order Portuguese, English, Spanish, French, as the
                ' end-of-file message above shows.
                MsgBox(e.Tool.Key & Lasernet1.xLang(" não definida", " not defined", "no esta definida", "???"))
        End Select

    End Sub
    ''' <summary>
    ''' A double click takes the same route as Enter in Grid1_KeyPress and acts only while
    ''' mGridActive is True.
    ''' </summary>
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick

        xDecideWhatToDo()

    End Sub
    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        Dim AsciiChar As Short
        Dim Form_Print As PCFLOG_Print

        ' Keys.Escape (27) and Keys.Enter (13) have the same values as the ASCII codes, so
        ' comparing them with Asc works.
        AsciiChar = Asc(e.KeyChar)
        If AsciiChar = Keys.Escape Then   ' esc
            ' Escape leaves grid-active mode and removes the selection highlight, which turns off
            ' Enter and double-click actions.
            Lasernet1.mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        ElseIf CStr(e.KeyChar) = "/" Then
            ' The options menu always appears at the same point on the form, not at the selected
            ' row.
            ContextMenuStrip1.Show(Me, New Point(550, 300))
        ElseIf CStr(e.KeyChar) = "I" Or CStr(e.KeyChar) = "i" Then
            Form_Print = New PCFLOG_Print
            Form_Print.ShowDialog()
        ElseIf AsciiChar = Keys.Enter Then  ' enter
            If Lasernet1.mGridActive Then
                xDecideWhatToDo()
            End If
        End If

    End Sub
    Private Sub Grid1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Grid1.MouseUp

        ' A right click while the grid is active leaves grid-active mode in the same way as
        ' Escape.
        If Lasernet1.mGridActive And (e.Button = MouseButtons.Right) Then
            Lasernet1.mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        End If

    End Sub
    Private Sub Toolbar1_ToolClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs)

        '''''''''''''''''''''''''''''''''''''''
        Select Case e.Tool.Key
            Case "Pg Up"
                Page_Up()
            Case "Pg Dn"
                Page_Down()
            Case Else
                ' Pg Up and Pg Dn page locally; every other key goes to Lasernet1.xToolBar1Click
                ' with no context menu.
                Call Lasernet1.xToolBar1Click(Toolbar1, e.Tool.Key, Nothing, Me)
        End Select

    End Sub

    ''' <summary>
    ''' Acts on the selected row only while mGridActive is True, branching on Lasernet1.mFunction.
    ''' </summary>
    Private Function xDecideWhatToDo()

        If Lasernet1.mGridActive Then
            ' Rows.Fixed is the header row count, so selecting the header row does nothing.
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            ' Copies the row's record number from the last column into mPointer1 for other code to
            ' use.
            Lasernet1.mPointer1 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False
            Dim win_refresh As Object = False
            If Lasernet1.mFunction = "View" Then
            ElseIf Lasernet1.mFunction = "Limpa" Then
                MsgBox("are you sure?", MsgBoxStyle.OkOnly)
            Else
                MsgBox(Lasernet1.mFunction & Lasernet1.xLang(" não definida", " not defined", "no esta definida", "???"))
            End If
            If win_refresh Then
                Call Show_Data()
            End If
        End If
    End Function

    Public Function set_prompts(ByVal mLang As String)

        Select Case mLang
            Case "p"       ' português
            Case "e"       ' english
            Case "s"       ' español
        End Select
    End Function

    Private Sub PCFLOG_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub

    ''' <summary>
    ''' Puts the Portuguese key help on Grid1 as hover text.
    ''' </summary>
    Public Function xSetTooltips()
        Dim xMESSAGE

        xMESSAGE = "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" & vbCrLf & _
                    "ou então carregue na tecla direita do rato para ver esse menu. " & vbCrLf & _
                    "Opcionalmente pode usar uma das teclas correspondentes às opções" & vbCrLf & _
                    "a que já está habituado em versões anteriores do programa: F5, F6, F7" & vbCrLf & _
                    "A=Adiciona, V=Visualiza, I=Imprime, P=Pesquisa, etc."

        '/////////////////////////////////////////////
        ToolTip1.SetToolTip(Grid1, CStr(xMESSAGE))

    End Function

    Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) Handles eBar.AfterGroupExpand

        ' The expanded group's text is stored, and the list pointer is reset so the next list
        ' opened starts at its first record.
        Lasernet1.mGrupo = oGroup.Text
        Lasernet1.mPointer = 0
        Lasernet1.mLast = "LOG"

        If Lasernet1.mGrupo = "Operadores" Then
            Lasernet1.m_next_prg = "PCFOPE"
        ElseIf Lasernet1.mGrupo = "Actividades" Then
            ' "Actividades" leaves m_next_prg unchanged.
            Exit Sub
        ElseIf Lasernet1.mGrupo = "Utilitários" Then
            Lasernet1.m_next_prg = "PCFMNU"
        ElseIf Lasernet1.mGrupo = "Inventários" Then
            ' Sets the inventory filter to "All" before PCFINV is chosen as the next program.
            Lasernet1.mInvFiltro = "All"
            Lasernet1.m_next_prg = "PCFINV"
        End If

    End Sub

    Private Sub Toolbar1_ToolClick_1(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick

        '''''''''''''''''''''''''''''''''''''''
        Select Case e.Tool.Key
            Case "Pg Up"
                Page_Up()
            Case "Pg Dn"
                Page_Down()
            Case Else

                ' Unlike Toolbar1_ToolClick, this handler passes ContextMenuStrip1 along with the
                ' form.
                Lasernet1.xToolBar1Click(Toolbar1, e.Tool.Key, ContextMenuStrip1, Me)

        End Select

    End Sub

    Private Sub LimpaFicheiroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimpaFicheiroToolStripMenuItem.Click

        Dim Form_View As PCFLOG_Limpa

        Form_View = New PCFLOG_Limpa
        Form_View.ShowDialog()
        ' Reloads after the dialog closes so the grid reflects any records it changed.
        Call Show_Data()

    End Sub

    Private Sub ImprimeListaDeActividadesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimeListaDeActividadesToolStripMenuItem.Click

        Dim Form_View As PCFLOG_Print

        Form_View = New PCFLOG_Print
        ' Printing changes nothing in the list, so no reload follows.
        Form_View.ShowDialog()

    End Sub


End Class
