' Lists CRM activity records from the PCFMKT file in a C1FlexGrid and lets the user add, modify,
' delete, re-status and filter them. xShowActividades opens the file, applies the filter
' expression in mFilterAct, and appends one tab-separated row per record with the record number in
' the last column. Menu and toolbar handlers either open the NORVALIA_CRM_Actividade_Tipo1 dialog
' after setting shared values such as mSubFunction and mActivType, or arm a grid action by setting
' mAction and mGridActive, which the next double-click uses. Filters take two steps:
' xShowClientes, xShowVendedores or xShowCampanhas fill sSelect and set mFilterType, then picking
' an item calls xActivaFiltro, which builds mFilterAct and reloads.
Imports Apollo.ApolloAPI

Public Class NORVALIA_CRM_Lista_Actividades


    ''' <summary>
    ''' True from arming an action until the next reload; while True, a double-click on a data row
    ''' carries out mAction. xShowActividades resets it, so actions that reload (modify, delete)
    ''' must be armed again, while status changes, which do not reload, stay armed for further rows.
    ''' </summary>
    Private mGridActive As Boolean
    ''' <summary>
    ''' Action run on double-click: Modify, Delete, Print One, or one of the status words Aberto,
    ''' Pendente, Completo, Adiado, Cancelado; any other value does nothing.
    ''' </summary>
    Private mAction As String = ""
    ''' <summary>
    ''' Selects the expression xActivaFiltro builds: Cli, Ven or Cam for a code picked in sSelect,
    ''' or StatA, StatB, StatC for a status.
    ''' </summary>
    Private mFilterType As String = ""
    ''' <summary>
    ''' Expression passed to sx_Query on each reload; empty or blank means no filter, so all records
    ''' are listed.
    ''' </summary>
    Private mFilterAct As String = ""

    ''' <summary>
    ''' Starts with the filter selector hidden and the grid read-only, selecting whole rows and with
    ''' no focus highlight; this is the idle look that the action handlers switch on and the
    ''' double-click handler switches back off.
    ''' </summary>
    Private Sub NORVALIA_CRM_Lista_Actividades_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sSelect.Visible = False
        NicePanel1.Visible = False

        sSelect.DropDownListWidth = 400

        'Inicia grelha de resultados
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.ExtendLastCol = True
        Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.SingleColumn
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Both
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False
        Grid1.ContextMenuStrip = ContextMenuStrip1
        Grid1.ExtendLastCol = True

        If Dranovik1.mSmallScreen Then
            WindowState = FormWindowState.Maximized
        End If

        'Estabelece documento: ficheiro de Actividades
        xShowActividades()

    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the activity file and returns True whenever it completes. Each row is
    ''' a tab-separated string that AddItem splits into cells: an empty column 0, then client, name,
    ''' campaign, number, date, type, salesperson, subject and follow-up flag in columns 1 to 9,
    ''' follow-up date in 10, status in 11, status date in 12 and record number in 13. The
    ''' double-click handler finds the record number and status by counting back from the last
    ''' column, so these positions hold only while the grid's column count matches this layout.
    ''' </summary>
    Public Function xShowActividades() As Object
        Dim ResQuery As String = ""

        ' One row leaves only the fixed header, clearing the previous load; Redraw stays off while
        ' rows are added so the grid repaints once at the end.
        Grid1.Rows.Count = 1
        Grid1.Redraw = False

        ' The file is opened shared and set to the PCFMKT1 order before the filter is applied, so
        ' rows arrive in that index order.
        XUSE(Dranovik1.fPCFMKT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMKT1"))

        ' A blank filter skips sx_Query and every record is listed.
        If Trim(mFilterAct) <> "" Then
            sx_Query(mFilterAct)
        End If

        Dranovik1.TotRec = sx_RecCount()

        sx_GoTop()
        Do While sx_Eof() = 0
            'Carrega a Grelha
            ResQuery = Chr(9)
            ResQuery = ResQuery & sx_GetString("K_CLIENT") & Chr(9)
            ResQuery = ResQuery & sx_GetString("K_NAME") & Chr(9)
            ResQuery = ResQuery & sx_GetString("K_CAMPANHA") & Chr(9)
            ResQuery = ResQuery & sx_GetString("K_NUMBER") & Chr(9)
            ResQuery = ResQuery & xx_GetDateString("K_DATE") & Chr(9)
            ResQuery = ResQuery & sx_GetString("K_TYPE_ACT") & Chr(9)
            ResQuery = ResQuery & sx_GetString("K_VEND") & Chr(9)
            ResQuery = ResQuery & sx_GetString("K_ASSUNTO") & Chr(9)
            ResQuery = ResQuery & sx_GetString("K_FLUP_IND") & Chr(9)

            ' A date field whose first character is a space is empty and yields an empty cell
            ' without being parsed. Otherwise the date is parsed and shown only when its year is
            ' after 2009: a year of 2010 shows the date, while 2009 or earlier leaves the cell
            ' blank.
            If Mid(sx_GetString("K_FOLLOW"), 1, 1) = Space(1) Then
                ResQuery = ResQuery & Chr(9)
            Else
                If CDate(xx_GetDateString("K_FOLLOW")).Year > 2009 Then
                    ResQuery = ResQuery & xx_GetDateString("K_FOLLOW") & Chr(9)
                Else
                    ResQuery = ResQuery & Chr(9)
                End If
            End If

            ResQuery = ResQuery & sx_GetString("K_STATUS") & Chr(9)

            ' The status date follows the same blank and year rule as the follow-up date.
            If Mid(sx_GetString("K_STAT_DT"), 1, 1) = Space(1) Then
                ResQuery = ResQuery & Chr(9)
            Else
                If CDate(xx_GetDateString("K_STAT_DT")).Year > 2009 Then
                    ResQuery = ResQuery & xx_GetDateString("K_STAT_DT") & Chr(9)
                Else
                    ResQuery = ResQuery & Chr(9)
                End If
            End If
            ' The record number goes last with no trailing tab, making it the final column that
            ' the double-click handler reads to return to this record.
            ResQuery = ResQuery & sx_RecNo()

            Grid1.AddItem(ResQuery)

            sx_Skip(1)
        Loop

        sx_CloseAll()
        Grid1.Redraw = True
        ' Clearing the flag here means any reload disarms a pending grid action.
        mGridActive = False

        Return True

    End Function

    ''' <summary>
    ''' Carries out the armed action on the clicked row. Nothing happens unless mGridActive is set,
    ''' and a click on the header row exits early.
    ''' </summary>
    Private Sub Grid1_DoubleClick(sender As Object, e As EventArgs) Handles Grid1.DoubleClick

        If mGridActive = True Then  'Significa que se vai accionar uma alteração ou uma eliminação
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Sub
            ' Record number from the last column and client code from column 1 are stored in
            ' shared values, so they hold the selected row when the activity dialog opens.
            mActivRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            zCliCode = Grid1.GetData(Grid1.Row, 1)

            ' The idle grid look is restored before the action runs, yet mGridActive stays set
            ' until a reload clears it.
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False

            ' The activity number is read from the file by record number, not from the grid, and
            ' stored in mActNumber before any branch runs.
            XUSE(Dranovik1.fPCFMKT, "SHARE")
            sx_Go(mActivRec)
            mActNumber = sx_GetString("K_NUMBER")
            sx_Close()

            ' Modify opens the activity dialog in mode M and reloads afterwards, which also
            ' disarms the grid.
            If mAction = "Modify" Then
                mSubFunction = "M"
                Dim frm As New NORVALIA_CRM_Actividade_Tipo1
                frm.ShowDialog()

                xShowActividades()

            ElseIf mAction = "Delete" Then
                ' On No, nothing changes and the grid stays armed. On Yes the activity record is
                ' deleted, then the email file is searched in PCFMEM1 order for K followed by the
                ' activity number; if the seek lands on a record, only that one record is deleted
                ' and the email file is packed. The number is read again from the record opened in
                ' read-write mode, just before it is locked and deleted.
                If MsgBox("Apaga esta Actividade?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.Yes Then
                    'Elimina no Ficheiro de Actividades
                    XUSE(Dranovik1.fPCFMKT, "RW")
                    sx_Go(mActivRec)
                    Dim myActivNbr As Object = sx_GetString("K_NUMBER")
                    sx_Rlock(sx_RecNo())
                    sx_Delete()
                    sx_Close()

                    ' Elimina no ficheiro de Email
                    XUSE(Dranovik1.fPCFMEM, "EXCLUSIVE")

                    'Verifica se existe e-mail para apagar
                    Call sx_SetOrder(sx_TagArea("PCFMEM1"))

                    ' When the seek reaches end of file there is no matching email, so nothing is
                    ' deleted or packed.
                    sx_Seek("K" + myActivNbr)
                    If sx_Eof() = 0 Then
                        sx_Delete()
                        sx_Pack()
                    End If

                    sx_Close()

                    xShowActividades()
                End If

            ElseIf mAction = "Aberto" Then
                ' Each status branch writes a one-letter code to K_STATUS (Aberto A, Pendente B,
                ' Completo C, Adiado D, Cancelado X), stamps K_STAT_DT with today and K_OPER with
                ' mOper under a record lock, then changes only the status cell, third from the
                ' last column. The grid is not reloaded, so sorting and the armed action survive
                ' and the next double-click applies the same status to another row; the status
                ' date shown stays as loaded until the next reload.
                XUSE(Dranovik1.fPCFMKT, "RW")
                sx_Go(mActivRec)
                sx_Rlock(sx_RecNo())
                sx_PutString("K_STATUS", "A")
                sx_PutDateString("K_STAT_DT", Today)
                sx_PutString("K_OPER", mOper)
                sx_Close()

                'Actualiza a grelha
                Grid1.SetData(Grid1.Row, Grid1.Cols.Count - 3, "A")
                Grid1.Refresh()

            ElseIf mAction = "Pendente" Then
                XUSE(Dranovik1.fPCFMKT, "RW")
                sx_Go(mActivRec)
                sx_Rlock(sx_RecNo())
                sx_PutString("K_STATUS", "B")
                sx_PutDateString("K_STAT_DT", Today)
                sx_PutString("K_OPER", mOper)
                sx_Close()

                'Actualiza a grelha
                Grid1.SetData(Grid1.Row, Grid1.Cols.Count - 3, "B")
                Grid1.Refresh()

            ElseIf mAction = "Completo" Then
                XUSE(Dranovik1.fPCFMKT, "RW")
                sx_Go(mActivRec)
                sx_Rlock(sx_RecNo())
                sx_PutString("K_STATUS", "C")
                sx_PutDateString("K_STAT_DT", Today)
                sx_PutString("K_OPER", mOper)
                sx_Close()

                'Actualiza a grelha
                Grid1.SetData(Grid1.Row, Grid1.Cols.Count - 3, "C")
                Grid1.Refresh()

            ElseIf mAction = "Adiado" Then
                XUSE(Dranovik1.fPCFMKT, "RW")
                sx_Go(mActivRec)
                sx_Rlock(sx_RecNo())
                sx_PutString("K_STATUS", "D")
                sx_PutDateString("K_STAT_DT", Today)
                sx_PutString("K_OPER", mOper)
                sx_Close()

                'Actualiza a grelha
                Grid1.SetData(Grid1.Row, Grid1.Cols.Count - 3, "D")
                Grid1.Refresh()

            ElseIf mAction = "Cancelado" Then
                XUSE(Dranovik1.fPCFMKT, "RW")
                sx_Go(mActivRec)
                sx_Rlock(sx_RecNo())
                sx_PutString("K_STATUS", "X")
                sx_PutDateString("K_STAT_DT", Today)
                sx_PutString("K_OPER", mOper)
                sx_Close()

                'Actualiza a grelha
                Grid1.SetData(Grid1.Row, Grid1.Cols.Count - 3, "X")
                Grid1.Refresh()

            ElseIf mAction = "Print One" Then
                MsgBox("Imprime detalhes da actividade seleccionada")

            End If
        End If

    End Sub

    Private Sub miPrintList_Click(sender As Object, e As EventArgs) Handles miPrintList.Click

        Dim frm As New NORVALIA_CRM_Imprime_Actividades
        frm.ShowDialog()

    End Sub

    ''' <summary>
    ''' The grid is reloaded after the campaign list dialog closes, so changes made there appear
    ''' here.
    ''' </summary>
    Private Sub miCampanhas_Click(sender As Object, e As EventArgs) Handles miCampanhas.Click
        Dim frm As New NORVALIA_CRM_Lista_Campanhas
        frm.ShowDialog()

        xShowActividades()
    End Sub


    ''' <summary>
    ''' Arming pattern shared by the action items: focus highlight on with a green focus colour,
    ''' mAction set, mGridActive raised, and focus moved to the grid so the next double-click runs
    ''' the action.
    ''' </summary>
    Private Sub miModify_Click(sender As Object, e As EventArgs) Handles miModify.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mAction = "Modify"

        mGridActive = True
        Grid1.Focus()

    End Sub

    Private Sub miDelete_Click(sender As Object, e As EventArgs) Handles miDelete.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mAction = "Delete"

        mGridActive = True
        Grid1.Focus()
    End Sub

    Private Sub miPrintOne_Click(sender As Object, e As EventArgs) Handles miPrintOne.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mAction = "Print One"

        mGridActive = True
        Grid1.Focus()

    End Sub

    ''' <summary>
    ''' After confirmation, empties the activity file with sx_Zap, then deletes each email record
    ''' reached by seeking K and packs, with both files opened exclusively. The loop re-seeks after
    ''' each deletion, so it ends only when the seek no longer lands on a record, which relies on
    ''' deleted records not being found again.
    ''' </summary>
    Private Sub miDelTodos_Click(sender As Object, e As EventArgs) Handles miDelTodos.Click

        If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            ' Elimina no Ficheiro de histórico
            XUSE(Dranovik1.fPCFMKT, "EXCLUSIVE")
            sx_Zap()

            sx_Close()

            ' Elimina no ficheiro de Email
            XUSE(Dranovik1.fPCFMEM, "EXCLUSIVE")

            'Verifica se existe e-mail para apagar
            Call sx_SetOrder(sx_TagArea("PCFMEM1"))

            sx_Seek("K")
            Do While sx_Eof() = 0
                sx_Delete()
                sx_Seek("K")
            Loop

            sx_Pack()

            sx_Close()

            xShowActividades()
        End If

    End Sub

    Private Sub miDelCampanha_Click(sender As Object, e As EventArgs) Handles miDelCampanha.Click
        MsgBox("Apaga todas as actividades para uma Campanha")
        xShowActividades()
    End Sub

    Private Sub miDelOper_Click(sender As Object, e As EventArgs) Handles miDelOper.Click
        MsgBox("Apaga todas as actividades para um Operador")
        xShowActividades()
    End Sub

    Private Sub miDelCli_Click(sender As Object, e As EventArgs) Handles miDelCli.Click
        MsgBox("Apaga todas as actividades para um Cliente")
        xShowActividades()
    End Sub

    Private Sub miDelData_Click(sender As Object, e As EventArgs) Handles miDelData.Click
        MsgBox("Apaga todas as actividades para um período de tempo")
        xShowActividades()
    End Sub

    Private Sub miUmaCampanha_Click(sender As Object, e As EventArgs) Handles miUmaCampanha.Click
        xShowCampanhas()
    End Sub

    Private Sub miUmVendedor_Click(sender As Object, e As EventArgs) Handles miUmVendedor.Click
        xShowVendedores()
    End Sub

    Private Sub miUmCliente_Click(sender As Object, e As EventArgs) Handles miUmCliente.Click
        xShowClientes()
    End Sub

    ''' <summary>
    ''' Clears the filter and hides the selector, the same reset as the Limpa Filtro toolbar key.
    ''' </summary>
    Private Sub miTodos_Click(sender As Object, e As EventArgs) Handles miTodos.Click
        sSelect.Visible = False
        NicePanel1.Visible = False

        mFilterAct = ""
        xShowActividades()

    End Sub

    ''' <summary>
    ''' Toolbar keys map onto the menu behaviours: the ten activity-type keys open the activity
    ''' dialog in add mode with a three-letter type code and reload; Modifica and Elimina arm the
    ''' grid like miModify and miDelete but leave focus where it is; the status keys set mFilterType
    ''' and filter at once.
    ''' </summary>
    Private Sub Toolbar1_ToolClick(sender As Object, e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick

        Select Case e.Tool.Key

            Case "Anotação"
                mSubFunction = "A"
                mActivType = "NOT"
                Dim frm As New NORVALIA_CRM_Actividade_Tipo1
                frm.ShowDialog()

                xShowActividades()

            Case "Telefonema"
                mSubFunction = "A"
                mActivType = "TEL"
                Dim frm As New NORVALIA_CRM_Actividade_Tipo1
                frm.ShowDialog()

                xShowActividades()

            Case "Email"
                mSubFunction = "A"
                mActivType = "EML"
                Dim frm As New NORVALIA_CRM_Actividade_Tipo1
                frm.ShowDialog()

                xShowActividades()

            Case "Proposta"
                mSubFunction = "A"
                mActivType = "PRO"
                Dim frm As New NORVALIA_CRM_Actividade_Tipo1
                frm.ShowDialog()

                xShowActividades()

            Case "Visita"
                mSubFunction = "A"
                mActivType = "VIS"
                Dim frm As New NORVALIA_CRM_Actividade_Tipo1
                frm.ShowDialog()

                xShowActividades()

            Case "Reunião"
                mSubFunction = "A"
                mActivType = "REN"
                Dim frm As New NORVALIA_CRM_Actividade_Tipo1
                frm.ShowDialog()

                xShowActividades()

            Case "Seguimento"
                mSubFunction = "A"
                mActivType = "SEG"
                Dim frm As New NORVALIA_CRM_Actividade_Tipo1
                frm.ShowDialog()

                xShowActividades()

            Case "Reclamação"
                mSubFunction = "A"
                mActivType = "REC"
                Dim frm As New NORVALIA_CRM_Actividade_Tipo1
                frm.ShowDialog()

                xShowActividades()

            Case "Problema"
                mSubFunction = "A"
                mActivType = "PRB"
                Dim frm As New NORVALIA_CRM_Actividade_Tipo1
                frm.ShowDialog()

                xShowActividades()

            Case "Agenda"
                mSubFunction = "A"
                mActivType = "AGE"
                Dim frm As New NORVALIA_CRM_Actividade_Tipo1
                frm.ShowDialog()

                xShowActividades()

            Case "Modifica"
                Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
                Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
                mAction = "Modify"

                mGridActive = True


            Case "Elimina"
                Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
                Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
                mAction = "Delete"

                mGridActive = True

            Case "Estatisticas"
                Dim frm As New NORVALIA_CRM_Stats

                frm.ShowDialog()

            Case "Campanhas"
                Dim frm As New NORVALIA_CRM_Lista_Campanhas
                frm.ShowDialog()

                xShowActividades()

            Case "Imprime"
                Dim frm As New NORVALIA_CRM_Imprime_Actividades
                frm.ShowDialog()

            Case "Vendedor"
                xShowVendedores()

            Case "Cliente"
                xShowClientes()

            Case "Campanha"
                xShowCampanhas()

            Case "Abertos"
                mFilterType = "StatA"
                xActivaFiltro()

            Case "Pendentes"
                mFilterType = "StatB"
                xActivaFiltro()

            Case "Fechados"
                mFilterType = "StatC"
                xActivaFiltro()

            Case "Limpa Filtro"
                mFilterAct = ""
                sSelect.Visible = False
                NicePanel1.Visible = False

                xShowActividades()

            ' Disposing the form closes it, and the grid state and filter go with it.
            Case "Retorna"
                MyBase.Dispose()

        End Select

    End Sub

    ''' <summary>
    ''' Prepares a client filter and returns Nothing: sets mFilterType to Cli, shows the selector
    ''' and its panel, and fills it with code and name for each client in NORVALIA1 order. Nothing
    ''' is filtered yet; the filter applies when an item is picked and sSelect_ValueChanged calls
    ''' xActivaFiltro. The text is cleared first, and the change handler ignores blank text, so the
    ''' reset does not trigger a filter.
    ''' </summary>
    Public Function xShowClientes() As Object
        ' Set Search Criteria
        ' Client Code
        mFilterType = "Cli"

        sSelect.Visible = True
        sSelect.Text = ""
        NicePanel1.Visible = True
        NicePanel1.HeaderText = "Filtra Cliente"

        sSelect.Items.Clear()
        XUSE(Dranovik1.fNORVALIA, "SHARE")

        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sSelect.Items.Add(sx_GetString("C_CLIENT") & " " & sx_GetString("C_NAME"))
            sx_Skip(1)
        Loop
        sx_Close()

        sSelect.MaxDropDownItems = 30

    End Function

    ''' <summary>
    ''' Same pattern for salespeople, with type Ven, the PCFVEN1 order and a six-item dropdown.
    ''' </summary>
    Public Function xShowVendedores() As Object
        ' Set Search Criteria
        ' Salesperson Code
        mFilterType = "Ven"

        sSelect.Visible = True
        sSelect.Text = ""
        NicePanel1.Visible = True
        NicePanel1.HeaderText = "Filtra Vendedor"

        sSelect.Items.Clear()
        XUSE(Dranovik1.fPCFVEN, "SHARE")

        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sSelect.Items.Add(sx_GetString("A_CODE") & " " & sx_GetString("A_NAME"))
            sx_Skip(1)
        Loop
        sx_Close()

        sSelect.MaxDropDownItems = 6

    End Function

    ''' <summary>
    ''' Same pattern for campaigns, with type Cam, the PCFCAM1 order and a ten-item dropdown.
    ''' </summary>
    Public Function xShowCampanhas() As Object
        ' Set Search Criteria
        ' Campaign Code
        mFilterType = "Cam"

        sSelect.Visible = True
        sSelect.Text = ""
        NicePanel1.Visible = True
        NicePanel1.HeaderText = "Filtra Campanha"

        sSelect.Items.Clear()
        XUSE(Dranovik1.fPCFCAM, "SHARE")

        sx_SetOrder(sx_TagArea("PCFCAM1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sSelect.Items.Add(sx_GetString("C_CAMPANHA") & " " & sx_GetString("C_CAMP_NM"))
            sx_Skip(1)
        Loop
        sx_Close()

        sSelect.MaxDropDownItems = 10

    End Function

    ''' <summary>
    ''' Blank text, such as the reset done when a list is filled, is ignored; a real selection hides
    ''' the selector and applies the filter for the current mFilterType.
    ''' </summary>
    Private Sub sSelect_ValueChanged(sender As Object, e As EventArgs) Handles sSelect.ValueChanged

        If Trim(sSelect.Text) = "" Then Exit Sub

        sSelect.Visible = False
        NicePanel1.Visible = False

        xActivaFiltro()

    End Sub

    ''' <summary>
    ''' Turns mFilterType into the sx_Query expression in mFilterAct and reloads. For code filters
    ''' the code is cut from the start of the selected item, which begins with the code, a space and
    ''' the name: for a client code returned padded to 8 characters, "AB12    " plus " Some Name",
    ''' Mid takes "AB12    ", Trim gives AB12, and the filter becomes K_CLIENT = 'AB12'.
    ''' Upper-casing and removing single quotes keep the value inside the quoted literal. An unknown
    ''' mFilterType leaves mFilterAct as it was.
    ''' </summary>
    Public Function xActivaFiltro() As Object
        Dim PartFilter As Object

        ' Cliente: Code
        If mFilterType = "Cli" Then
            ' K_CLIENT
            PartFilter = Trim(Mid(sSelect.Value, 1, 8).ToUpper.Replace("'", ""))
            mFilterAct = "K_CLIENT = '" & PartFilter & "'"

            ' Vendedor: Code
        ElseIf mFilterType = "Ven" Then
            ' K_VEND
            PartFilter = Trim(Mid(sSelect.Value, 1, 4).ToUpper.Replace("'", ""))
            mFilterAct = "K_VEND = '" & PartFilter & "'"

            ' Campanha: Code
        ElseIf mFilterType = "Cam" Then
            ' K_CAMPANHA
            PartFilter = Trim(Mid(sSelect.Value, 1, 8).ToUpper.Replace("'", ""))
            mFilterAct = "K_CAMPANHA = '" & PartFilter & "'"

        ElseIf mFilterType = "StatA" Then
            ' K_STATUS
            mFilterAct = "K_STATUS = 'A'"

        ElseIf mFilterType = "StatB" Then
            ' K_STATUS
            mFilterAct = "K_STATUS = 'B'"

        ElseIf mFilterType = "StatC" Then
            ' K_STATUS
            mFilterAct = "K_STATUS = 'C'"

        End If

        xShowActividades()

    End Function

    ''' <summary>
    ''' Menu equivalents of the toolbar status filters.
    ''' </summary>
    Private Sub miAbertos_Click(sender As Object, e As EventArgs) Handles miAbertos.Click
        mFilterType = "StatA"

        xActivaFiltro()
    End Sub

    Private Sub miPendentes_Click(sender As Object, e As EventArgs) Handles miPendentes.Click
        mFilterType = "StatB"

        xActivaFiltro()
    End Sub

    Private Sub miFechados_Click(sender As Object, e As EventArgs) Handles miFechados.Click
        mFilterType = "StatC"

        xActivaFiltro()
    End Sub

    ''' <summary>
    ''' Add-activity menu items: each sets add mode A and its type code, opens the activity dialog
    ''' modally, and reloads so the new record appears. miContacto uses NOT, the same code as the
    ''' Anotação toolbar key.
    ''' </summary>
    Private Sub miContacto_Click(sender As Object, e As EventArgs) Handles miContacto.Click
        mSubFunction = "A"
        mActivType = "NOT"
        Dim frm As New NORVALIA_CRM_Actividade_Tipo1
        frm.ShowDialog()

        xShowActividades()
    End Sub

    Private Sub miTelefonema_Click(sender As Object, e As EventArgs) Handles miTelefonema.Click
        mSubFunction = "A"
        mActivType = "TEL"
        Dim frm As New NORVALIA_CRM_Actividade_Tipo1
        frm.ShowDialog()

        xShowActividades()
    End Sub

    Private Sub miEmail_Click(sender As Object, e As EventArgs) Handles miEmail.Click
        mSubFunction = "A"
        mActivType = "EML"
        Dim frm As New NORVALIA_CRM_Actividade_Tipo1
        frm.ShowDialog()

        xShowActividades()
    End Sub

    Private Sub miProposta_Click(sender As Object, e As EventArgs) Handles miProposta.Click
        mSubFunction = "A"
        mActivType = "PRO"
        Dim frm As New NORVALIA_CRM_Actividade_Tipo1
        frm.ShowDialog()

        xShowActividades()
    End Sub

    Private Sub miVisita_Click(sender As Object, e As EventArgs) Handles miVisita.Click
        mSubFunction = "A"
        mActivType = "VIS"
        Dim frm As New NORVALIA_CRM_Actividade_Tipo1
        frm.ShowDialog()

        xShowActividades()
    End Sub

    Private Sub miReuniao_Click(sender As Object, e As EventArgs) Handles miReuniao.Click
        mSubFunction = "A"
        mActivType = "REN"
        Dim frm As New NORVALIA_CRM_Actividade_Tipo1
        frm.ShowDialog()

        xShowActividades()
    End Sub

    Private Sub miSeguimento_Click(sender As Object, e As EventArgs) Handles miSeguimento.Click
        mSubFunction = "A"
        mActivType = "SEG"
        Dim frm As New NORVALIA_CRM_Actividade_Tipo1
        frm.ShowDialog()

        xShowActividades()
    End Sub

    Private Sub miReclamacao_Click(sender As Object, e As EventArgs) Handles miReclamacao.Click
        mSubFunction = "A"
        mActivType = "REC"
        Dim frm As New NORVALIA_CRM_Actividade_Tipo1
        frm.ShowDialog()

        xShowActividades()
    End Sub

    Private Sub miProblema_Click(sender As Object, e As EventArgs) Handles miProblema.Click
        mSubFunction = "A"
        mActivType = "PRB"
        Dim frm As New NORVALIA_CRM_Actividade_Tipo1
        frm.ShowDialog()

        xShowActividades()
    End Sub

    Private Sub miAgenda_Click(sender As Object, e As EventArgs) Handles miAgenda.Click
        mSubFunction = "A"
        mActivType = "AGE"
        Dim frm As New NORVALIA_CRM_Actividade_Tipo1
        frm.ShowDialog()

        xShowActividades()
    End Sub

    ''' <summary>
    ''' Status action items arm the grid like miModify; the chosen status is written when a row is
    ''' double-clicked.
    ''' </summary>
    Private Sub miOpen_Click(sender As Object, e As EventArgs) Handles miOpen.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mAction = "Aberto"

        mGridActive = True
        Grid1.Focus()
    End Sub

    Private Sub miPendente_Click(sender As Object, e As EventArgs) Handles miPendente.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mAction = "Pendente"

        mGridActive = True
        Grid1.Focus()
    End Sub

    Private Sub miCompleto_Click(sender As Object, e As EventArgs) Handles miCompleto.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mAction = "Completo"

        mGridActive = True
        Grid1.Focus()
    End Sub

    Private Sub miAdiado_Click(sender As Object, e As EventArgs) Handles miAdiado.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mAction = "Adiado"

        mGridActive = True
        Grid1.Focus()
    End Sub

    Private Sub miCancelado_Click(sender As Object, e As EventArgs) Handles miCancelado.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mAction = "Cancelado"

        mGridActive = True
        Grid1.Focus()
    End Sub

    ''' <summary>
    ''' Opens the statistics dialog without reloading, so the grid is left as it was.
    ''' </summary>
    Private Sub miEstatiticas_Click(sender As Object, e As EventArgs) Handles miEstatiticas.Click
        Dim frm As New NORVALIA_CRM_Stats

        frm.ShowDialog()
    End Sub

End Class
