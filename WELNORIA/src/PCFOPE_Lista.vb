' Shows operator records from the PCFOPE table in a read-only grid, one page at a time, and sends
' the user on to adding, changing or deleting them or to other forms. Show_Data is the single
' reader: it opens the table, applies the filter in mInvFiltro, starts at the record number in
' mPointer (0 meaning the first record) and fills at most NumRows grid rows, each ending with its
' record number. Page_Up, Page_Down, the scroll bar and the resize handler only move mPointer or
' NumRows and then call Show_Data again. Modify and delete take two steps: a key or menu item arms
' mFunction and mGridActive, and Enter or a double-click then acts on the selected row through
' xDecideWhatToDo.
Imports Apollo.ApolloAPI
Imports C1.Win.C1FlexGrid
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinStatusBar
Imports Infragistics.Win.UltraWinToolbars
Imports PureComponents.Navigator

Public Class PCFOPE_Lista
    Inherits System.Windows.Forms.Form
    Private mAfterScroll As Boolean = False
    ''' <summary>
    ''' Stays False until the end of Load, so that Grid1_SizeChanged does nothing while the form is
    ''' still being set up.
    ''' </summary>
    Private mLoaded As Boolean = False

    Private Sub PCFOPE_Lista_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mModulo = "PCFOPE"
        xSetTooltips()
        xProfileUpd()
        ' The first page is read with this fixed size; later resizes recompute NumRows from the
        ' grid height.
        NumRows = 28
        set_prompts(mLang)
        StatusBar1.Panels("Version").Text = mVersion
        StatusBar1.Panels("Licence").Text = "Licenciado a: " & Trim(mCompany)
        Grid1.Rows.Count = 1   'Faz o Reset à grelha
        Grid1.Rows.MinSize = 21
        With Grid1
            .AllowEditing = False
            .AllowSorting = AllowSortingEnum.None
            .SelectionMode = SelectionModeEnum.Row
            .ScrollBars = ScrollBars.Horizontal
            .FocusRect = FocusRectEnum.None
            .HighLight = HighLightEnum.Never
            .ShowCursor = False
            .ExtendLastCol = True
        End With
        ' Selects the first navigator group so the list opens on that group.
        eBar.Groups(0).Select()

        StatusBar1.Panels("Copyright").Text = mCopyright

        ' mPointer 0 makes Show_Data start from the first record in tag order instead of a stored
        ' record number.
        mPointer = 0
        mSeq = 1    'mSeq=1 ordena por Nome, mSeq=0 ordena por número
        mInvFiltro = "All"
        MaximizeBox = True
        WindowState = FormWindowState.Maximized
        Refresh()
        ' Fills the first page only after the filter, pointer and row count above are set, since
        ' Show_Data reads all three.
        Show_Data()
        ' Set last so that resize events raised during Load do not trigger an extra reload.
        mLoaded = True

    End Sub

    'Redimensiona a linha de rodapé
    Private Sub Grid1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.SizeChanged
        ' Resizes raised during Load are ignored.
        If mLoaded Then
            If Grid1.Rows.Count > 1 Then
                ' Fits as many data rows as the height allows, less one. E.g. height 600 and row
                ' height 20: CInt(600 / 20.2) = 30, so NumRows = 29.
                NumRows = CInt(Grid1.Height / (Grid1.Rows(1).HeightDisplay + 0.2)) - 1
                ' The height left over after the data rows goes to the header row 0. E.g. 600 - 29
                ' * 20.2 = 14.2, so CInt gives 14.
                Dim mHeight = CInt(Grid1.Height - NumRows * (Grid1.Rows(1).HeightDisplay + 0.2))
                Grid1.Rows(0).HeightDisplay = mHeight
            Else
                ' With no data rows to measure, a fixed divisor is used instead: a height of 500
                ' gives CInt(24.75) - 1 = 24 rows.
                NumRows = CInt(Grid1.Height / 20.2) - 1
            End If
            Show_Data()
        End If

    End Sub

    Private Sub Show_Data()
        ' Each call opens the table in shared mode and closes it again at the end, so no table
        ' stays open between events.
        XUSE(fPCFOPE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFOPE")) 'Define a Ordem de Leitura

        ' Any other value of mInvFiltro leaves the query unchanged.
        Select Case mInvFiltro
            Case "All"
                sx_Query("")
            Case "Adm"
                sx_Query("O_MASTER = 'XX'")
            Case "Std"
                sx_Query("O_MASTER # 'XX'")
        End Select
        ' TotRec holds the filtered count and is reused by VScroll1_Scroll to turn the thumb
        ' position into a record offset.
        TotRec = sx_RecCount()
        Grid1.Rows.Count = 1   'Faz o Reset à grelha
        If TotRec > 0 Then
            ' On a fresh start the first record's number is stored, so later paging has a real
            ' record to go back to.
            If mPointer = 0 Then
                sx_GoTop()
                mPointer = sx_RecNo()
                VScroll1.Value = VScroll1.Minimum
            Else
                sx_Go(mPointer)
            End If

            Dim mTemp As Object
            Dim I As Integer = 1
            ' Stops at end of file or once NumRows rows are added, so the grid never holds more
            ' than one page.
            While sx_Eof() = 0 And I <= NumRows
                ' The leading tab leaves the first cell of each row empty, and the cells that
                ' follow line up with the grid columns.
                Dim Line As String = vbTab
                ' The O_MASTER value "XX" is shown as MST and every other value as STD, the same
                ' split the "Adm" and "Std" filters use.
                If sx_GetString("O_MASTER") = "XX" Then
                    mTemp = "MST"
                Else
                    mTemp = "STD"
                End If
                Line = Line & mTemp & vbTab
                Line = Line & sx_GetString("O_OPER") & vbTab
                Line = Line & sx_GetString("O_NAME") & vbTab
                Line = Line & sx_GetString("O_PC") & vbTab
                Line = Line & sx_GetString("O_DEPT") & vbTab
                Line = Line & sx_GetString("O_EXT") & vbTab
                Line = Line & sx_GetString("O_ML_ADDR") & vbTab
                Line = Line & sx_GetString("O_OPER_ID") & vbTab
                ' The record number goes in the last column, where xDecideWhatToDo reads it back
                ' to find the record to change or delete.
                Line = Line & sx_RecNo()

                Grid1.AddItem(Line)
                sx_Skip(1)
                I = I + 1
            End While
        End If
        sx_CloseAll()

        ' Focus goes back to the grid so the key handlers below receive paging and action keys.
        Grid1.Focus()
    End Sub


    ''' <summary>
    ''' Moves the page forward by NumRows records in the same order and filter as Show_Data.
    ''' </summary>
    Private Sub Page_Down()
        Dim mQuery As Object = ""
        Me.Cursor = Cursors.WaitCursor
        XUSE(fPCFOPE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFOPE"))
        Select Case mInvFiltro
            Case "All"
                mQuery = ""
            Case "Adm"
                mQuery = "O_MASTER = 'XX'"
            Case "Std"
                mQuery = "O_MASTER # 'XX'"
        End Select

        sx_Query(mQuery)
        sx_Go(mPointer)
        Dim j As Object
        ' With NumRows 28 and the top at the 1st record, the loop ends on the 29th, which becomes
        ' the new top.
        For j = 1 To NumRows
            sx_Skip(1)
        Next
        ' When the skip runs past the end, mPointer is kept, so the same page stays on screen and
        ' only the message is shown.
        If Not sx_Eof() Then
            mPointer = sx_RecNo()
            ' The table is closed before Show_Data, which opens it again itself.
            sx_Close()
            Me.Cursor = Cursors.Default
            Show_Data()
            Exit Sub
        End If
        sx_Close()
        Me.Cursor = Cursors.Default
        MsgBox(xLang("Fim do ficheiro", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "Lasernet 2000")
    End Sub

    ''' <summary>
    ''' Moves the page back by NumRows records, stopping at the first record instead of running past
    ''' the start.
    ''' </summary>
    Private Sub Page_Up()
        Dim mQuery As Object = ""
        Dim i As Object
        Me.Cursor = Cursors.WaitCursor
        XUSE(fPCFOPE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFOPE"))
        Select Case mInvFiltro
            Case "All"
                mQuery = ""
            Case "Adm"
                mQuery = "O_MASTER = 'XX'"
            Case "Std"
                mQuery = "O_MASTER # 'XX'"
        End Select

        sx_Query(mQuery)
        sx_Go(mPointer)
        For i = 1 To NumRows
            sx_Skip(-1)
        Next
        ' A skip that stays inside the file gives the new top record directly.
        If Not sx_Bof() Then
            mPointer = sx_RecNo()
            sx_Close()
            Show_Data()
            Me.Cursor = Cursors.Default
            Exit Sub

        ElseIf mPointer <> sx_RecNo() Then
            sx_GoTop()
            mPointer = sx_RecNo()
            sx_Close()
            Show_Data()

        Else
            sx_Close()
            MsgBox(xLang("Inicio do ficheiro", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "Lasernet 2000")
        End If
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        Show_Data()

    End Sub

    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        ' Turns the thumb position into an offset from the first record. E.g. NewValue 45 and
        ' TotRec 182: Int(45 * 182 / 91) - 1 = 89, so the page starts 89 records after the first.
        Dim mRec = Int(e.NewValue * TotRec / 91) - 1

        XUSE(fPCFOPE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFOPE"))
        ' Counts from the first record in tag order, so the result depends only on the thumb and
        ' not on the previous mPointer.
        sx_GoTop()
        sx_Skip(CInt(mRec))
        mPointer = sx_RecNo()
        Dim nome As Object = sx_GetString("O_NAME")
        ' Shows the name of the record under the thumb while dragging.
        ToolTip1.SetToolTip(VScroll1, nome)   'ToolTip dinamico
        sx_Close()
        Show_Data()

    End Sub

    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown
        If e.KeyCode = Keys.PageUp Then
            Page_Up()
            Exit Sub

        ElseIf e.KeyCode = Keys.PageDown Then
            Page_Down()
            Exit Sub

        ElseIf e.KeyCode = Keys.Up Then
            ' Up on the top visible row wraps to the bottom row; marking the key handled keeps the
            ' grid from moving the selection again.
            If Grid1.Row = Grid1.TopRow Then
                Grid1.Row = Grid1.BottomRow
                e.Handled = True
            End If

        ElseIf e.KeyCode = Keys.Down Then
            ' Down on the bottom row sends the selection to the header row 0, and the key is left
            ' unhandled, unlike the Up case.
            If Grid1.Row = Grid1.BottomRow Then
                Grid1.Row = 0
            End If

        ElseIf e.Alt = True And e.KeyCode = Keys.O Then

        ElseIf e.Alt = True And e.KeyCode = Keys.A Then
            ' This form is disposed once the activity list, opened as a modal dialog, closes (Mono).
            Dim nextForm = New PCFLOG_Lista
            nextForm.ShowDialog()
            Dispose()
        End If
    End Sub


    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Exit_Query()

    End Sub

    'Implementação do Main Menu
    Private Sub MainMenuOPE_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenuOPE.ToolClick
        ' Each known key opens its form as a modal dialog and returns; a key not matched falls
        ' through to the "not defined" message at the end.
        If e.Tool.Key = "miUtilCalc" Then
            Dim nextForm = New PCFCAL
            nextForm.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miUtilEmail" Then
            ' When mOutlookInstalled is "0", the mail form is not opened.
            If mOutlookInstalled = "0" Then   'Verificar se o MS Outlook está instalado
                MsgBox("Esta opção necessita do MS Outlook instalado no seu computador", MsgBoxStyle.Critical)
                Exit Sub
            End If
            Dim nextForm = New PCFEML
            nextForm.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miUtilCalend" Then
            Dim nextForm = New PCFCLD
            nextForm.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miUtilLangPort" Then
            ' Only Portuguese changes mLang; the other language items show a message and leave it
            ' as it is.
            mLang = "p"
            Refresh()
            Exit Sub

        ElseIf e.Tool.Key = "miUtilLangEng" Then
            MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
            Refresh()
            Exit Sub

        ElseIf e.Tool.Key = "miUtilLangFre" Then
            MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
            Refresh()
            Exit Sub

        ElseIf e.Tool.Key = "miUtilLangSpa" Then
            MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
            Refresh()
            Exit Sub

        ElseIf e.Tool.Key = "miHelpManual" Then
            Help.ShowHelp(Me, mHelpFile, HelpNavigator.Index)
            Exit Sub

        ElseIf e.Tool.Key = "miWebPage" Then
            System.Diagnostics.Process.Start("IExplore.exe", "www.productsite.example")
            Exit Sub

        ElseIf e.Tool.Key = "miHelpReadme" Then
            MsgBox("Read me", MsgBoxStyle.OkOnly)
            Exit Sub

        ElseIf e.Tool.Key = "miHelpVersion" Then
            Dim nextform = New PCFVER
            nextform.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miUtilProfile" Then
            Dim nextform = New PCFOPE_Profile
            nextform.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miUtilConfig" Then
            ' After the configuration dialog the list goes back to name order from the first
            ' record and is read again.
            Dim nextform = New PCFCNF
            nextform.ShowDialog()
            mSeq = 1
            mPointer = 0
            Show_Data()
            Exit Sub

        ElseIf e.Tool.Key = "miAddNewCli" Then
            Dim nextForm = New NORVALIA_Novo
            nextForm.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miAddNewForn" Then
            Dim nextForm = New PCFFOR_Novo
            nextForm.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miAddNewProd" Then
            Dim nextForm = New PCFPRO_Novo
            nextForm.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseCli" Then
            Dim nextForm = New NORVALIA
            nextForm.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseSupp" Then
            Dim nextForm = New PCFFOR
            nextForm.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseProd" Then
            Dim nextForm = New PCFPRO_Lista
            nextForm.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseTabFam" Then
            Dim nextForm = New PCFTAB_Familias
            nextForm.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseTabVend" Then
            Dim nextForm = New PCFTAB_Vendedores
            nextForm.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseTabWareh" Then
            Dim nextForm = New PCFTAB_Armazens
            nextForm.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseTabDesc" Then
            Dim nextForm = New PCFTAB_Descontos
            nextForm.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseTabMet" Then
            Dim nextForm = New PCFTAB_Metodos_Pag
            nextForm.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseTabReg" Then
            Dim nextForm = New PCFTAB_Regions
            nextForm.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseTabTipos" Then
            Dim nextForm = New PCFTAB_Tipos_Cli
            nextForm.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseTabBan" Then
            Dim nextForm = New PCFTAB_Bancos
            nextForm.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseTabMoe" Then
            Dim nextForm = New PCFTAB_Moedas
            nextForm.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miHelpReadme" Then
            MsgBox("Read Me here")
            Exit Sub
        End If

        MsgBox(e.Tool.Key & xLang(" não definida", " not defined", "no esta definida", "???"))

    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        xDecideWhatToDo()

    End Sub

    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        ' Keys.Escape and Keys.Enter have the same values as the ESC and carriage-return character
        ' codes, so the key character can be compared with them.
        Dim mVal As Short = Asc(e.KeyChar)
        ' ESC disarms a pending modify or delete and restores the grid's idle look.
        If mVal = Keys.Escape Then        ' ESC
            mGridActive = False
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        ElseIf CStr(e.KeyChar) = "/" Then
            ' Opens the context menu at a fixed point on the form, not at the mouse or the
            ' selected row.
            ContextOPE.Show(Me, New Point(550, 300))
        ElseIf CStr(e.KeyChar) = "A" Or CStr(e.KeyChar) = "a" Then
            ' "A" adds a standard operator, the same as the Operador Standard menu item.
            mOperType = "S"
            Dim nextForm = New PCFOPE_New
            nextForm.ShowDialog()
            Show_Data()
        ElseIf CStr(e.KeyChar) = "M" Or CStr(e.KeyChar) = "m" Then
            ' "M" and "E" only arm the action and highlight the grid; the record is picked by a
            ' later Enter or double-click.
            Grid1.HighLight = HighLightEnum.Always
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Modify"
            mGridActive = True
        ElseIf CStr(e.KeyChar) = "E" Or CStr(e.KeyChar) = "e" Then
            Grid1.HighLight = HighLightEnum.Always
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Delete"
            mGridActive = True
        ElseIf CStr(e.KeyChar) = "I" Or CStr(e.KeyChar) = "i" Then
            MsgBox("Imprime Lista de Operadores ainda não está implementado", MsgBoxStyle.Critical)
        ElseIf mVal = Keys.Enter Then    'Interpreta o RETURN como DOIBLE CLICK 
            ' Enter does nothing unless a modify or delete has been armed.
            If mGridActive Then xDecideWhatToDo()
        End If

    End Sub

    Private Sub Grid1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Grid1.MouseUp

        ' A right-click cancels an armed action in the same way ESC does.
        If mGridActive And e.Button = MouseButtons.Right Then
            mGridActive = False
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        End If

    End Sub

    Private Sub Toolbar1_ToolClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs)
        If e.Tool.Key = "Pg Up" Then
            Page_Up()
            Exit Sub
        ElseIf e.Tool.Key = "Pg Dn" Then
            Page_Down()
            Exit Sub

        End If
        ' Only the page keys are handled here; every other tool key is passed on to xToolBar1Click
        ' with the toolbar, the context menu and this form.
        xToolBar1Click(Toolbar1, e.Tool.Key, ContextOPE, Me)

    End Sub

    ''' <summary>
    ''' Acts on the selected row only when an action is armed, then disarms it before opening any
    ''' dialog.
    ''' </summary>
    Private Function xDecideWhatToDo()
        If mGridActive = True Then
            ' Reads the record number from the last column that Show_Data wrote, and stores it in
            ' mPointer1 for the step below.
            mPointer1 = Grid1.GetData(Grid1.Row, (Grid1.Cols.Count - 1))
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False
            mGridActive = False
            Dim mRefreshGrid As Object = False 'para verificar se foi feita alguma alteração
            If mFunction = "Modify" Then
                Dim nextForm = New PCFOPE_Modify
                nextForm.ShowDialog()
                ' The list is read again after the modify dialog whatever the dialog did.
                mRefreshGrid = True
            ElseIf mFunction = "Delete" Then
                If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' Delete opens the table in exclusive mode and packs it right away; the grid
                    ' is only read again if the user confirms.
                    XUSE(fPCFOPE, "EXCLUSIVE")
                    sx_Go(mPointer1)
                    sx_Delete()
                    sx_Pack()
                    sx_Close()
                    mRefreshGrid = True
                End If
            Else
                MsgBox(mFunction & xLang(" não definida", " not defined", "no esta definida", "???"))
            End If
            If mRefreshGrid Then Show_Data()
        End If

    End Function

    Function set_prompts(ByVal mLang As String)

        If mLang = "p" Then       'Idioma Português
        ElseIf mLang = "e" Then   'Idioma Inglês
        ElseIf mLang = "s" Then   'Idioma Espanhol
        End If

    End Function

    Private Sub PCFOPE_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub


    'ToolTips da Form
    Public Function xSetTooltips()
        Dim mHelp
        ' The help text is the grid's tooltip and lists the keyboard shortcuts.
        mHelp = "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" & vbCrLf & "ou então carregue na tecla direita do rato para ver esse menu. " & vbCrLf
        mHelp = mHelp & "Opcionalmente pode usar uma das teclas correspondentes às opções" & vbCrLf
        mHelp = mHelp & "a que já está habituado em versões anteriores do programa: F5, F6, F7" & vbCrLf
        mHelp = mHelp & "A=Adiciona, V=Visualiza, I=Imprime, P=Pesquisa, etc."
        ToolTip1.SetToolTip(Grid1, mHelp)

    End Function

    'Barra de Navegação
    Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) Handles eBar.AfterGroupExpand
        ' Any group change resets the list to the first record and sets m_next_prg for the group
        ' chosen; "Operadores" leaves m_next_prg as it was.
        mGrupo = oGroup.Text
        mPointer = 0
        mLast = "OPE"

        If mGrupo = "Operadores" Then
        ElseIf mGrupo = "Actividades" Then
            m_next_prg = "PCFLOG"
        ElseIf mGrupo = "Utilitários" Then
            m_next_prg = "PCFMNU"
        ElseIf mGrupo = "Inventários" Then
            m_next_prg = "PCFINV"
        End If

    End Sub

    Private Sub Toolbar1_ToolClick_1(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        If e.Tool.Key = "Pg Up" Then
            Page_Up()
            Exit Sub
        ElseIf e.Tool.Key = "Pg Dn" Then
            Page_Down()
            Exit Sub
        End If
        ' Same routing as Toolbar1_ToolClick; this is the handler tied to Toolbar1.ToolClick.
        xToolBar1Click(Toolbar1, e.Tool.Key, ContextOPE, Me)


    End Sub

    Private Sub ModificaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ModificaToolStripMenuItem.Click
        ' Arms modify from the context menu exactly as the "M" key does.
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Modify"
        mGridActive = True
    End Sub

    Private Sub EliminaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles EliminaToolStripMenuItem.Click
        ' Arms delete from the context menu exactly as the "E" key does.
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Delete"
        mGridActive = True
    End Sub

    Private Sub ImprimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ImprimeToolStripMenuItem.Click
        ' The report file is looked for in the mPath8 folder; CRPrint is opened only if it exists,
        ' after the global print settings are set.
        mReport = mPath8 + "CR_PCFOPE.rpt"
        If IO.File.Exists(mReport) Then
            mPrtFilter = ""
            mSubRep = ""
            mChangeSeq = False
            mRepName = "Tabela de Contas de Lançamento"
            Dim nextForm = New CRPrint
            nextForm.ShowDialog()
        Else
            MsgBox("Mapa não definido", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub OperadorMestreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles OperadorMestreToolStripMenuItem.Click
        ' mOperType "M" tells PCFOPE_New to create a master operator; the list is read again once
        ' the dialog closes.
        mOperType = "M"
        Dim nextForm = New PCFOPE_New
        nextForm.ShowDialog()
        Show_Data()
    End Sub

    Private Sub OperadorStandardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles OperadorStandardToolStripMenuItem.Click
        ' Same as the "A" key: opens PCFOPE_New with mOperType "S" and then reads the list again.
        mOperType = "S"
        Dim nextForm = New PCFOPE_New
        nextForm.ShowDialog()
        Show_Data()
    End Sub
End Class
