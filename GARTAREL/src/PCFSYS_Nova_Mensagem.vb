''' <summary>
''' Lets the operator pick computers from the operator file and send them a text message with "net
''' send", then logs the message. On load, Get_Computers fills DT1 for Grid1, and xCriaTempFile
''' creates an indexed temporary DBF that holds the chosen recipients. Dragging a Grid1 row onto
''' Grid2 or choosing Select All adds rows to that table. Delete followed by a double click, or
''' Clear All, removes them, and every change ends with Show_Selected redrawing Grid2 from the
''' table. Sending walks the temporary table, runs one net send per PC, appends a record to the
''' message file and closes the form.
''' </summary>
Public Class PCFSYS_Nova_Mensagem
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One row per operator record; Recno is the 1-based read position set in Get_Computers, not
    ''' the DBF record number.
    ''' </summary>
    Dim DT1 As DataTable = New DataTable("Computadores")
    ''' <summary>
    ''' mPC and mOP pass the current computer and operator between events: DragOver sets them and
    ''' DragDrop reads them. xDecideWhatToDo and miSelAll_Click also overwrite mPC.
    ''' </summary>
    Dim mPC, mOP As String
    Dim mLoadingGrid As Boolean

    ''' <summary>
    ''' It is set to True only in miDelete_Click and never set back to False, so once Delete has
    ''' been chosen, every later double click on Grid2 deletes a row.
    ''' </summary>
    Dim mGridActive As Boolean 'Usado para saber se pode fazer double-click e executar uma opção (verdadeiro porque vai efectuar o supress)

    ''' <summary>
    ''' Base path without extension: xCriaTempFile adds ".DBF" and ".CDX", while the sx_Use calls
    ''' take it as is.
    ''' </summary>
    Dim w_file As String

    ''' <summary>
    ''' Counts operator rows in Get_Computers; btnEnvia_Click declares its own local counter with
    ''' the same name.
    ''' </summary>
    Dim mCounter As Double

    Private Sub PCFSYS_Nova_Mensagem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '********************************************************************************************
        '********************* GRID 1 COMPUTADORES **************************************************
        '********************************************************************************************

        Dim dColumnpc As DataColumn = New DataColumn("Computador", GetType(System.String))
        Me.Grid1.DisplayLayout.Bands(0).Columns("Computador").Width = 100

        DT1.Columns.Add(dColumnpc)

        dColumnpc = New DataColumn("Operador", GetType(System.String))
        Me.Grid1.DisplayLayout.Bands(0).Columns("Operador").Width = 300

        DT1.Columns.Add(dColumnpc)

        dColumnpc = New DataColumn("Recno", GetType(System.Int32))
        DT1.Columns.Add(dColumnpc)

        '********************************************************************************************
        '********************* GRID 2 COMPUTADORES **************************************************
        '********************************************************************************************

        Grid2.Rows.Count = 1
        Grid2.Rows.MinSize = 21

        Grid2.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid2.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid2.ScrollBars = ScrollBars.Horizontal
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid2.ShowCursor = False

        ' Without AllowDrop, Grid2 raises neither DragOver nor DragDrop.
        Grid2.AllowDrop = True

        sFrom.Text = mOperName


        sMessage.Text = ""

        Call Get_Computers()

        ' The temporary table is recreated on every load, so the recipient list always starts
        ' empty.
        w_file = mTempFolder + "T0000OPE"
        xCriaTempFile(w_file)

        Grid1.Focus()

        Me.Cursor = Cursors.Default
        Grid2.AllowDrop = True

        ' Initialize the Text to 'no' message.
        mMsg = ""
        mMsg &= "Esta opção permite o envio de uma mensagem de texto para um ou vários computadores da rede." + vbCrLf + vbCrLf
        mMsg &= "Atenção: para que esta opção funcione, é necessário que o serviço Mensageiro esteja activo." + vbCrLf + vbCrLf
        mMsg &= "Use a opção Ferramentas Administrativas, Serviços no Painel de Controlo para verificar se este serviço do Windows está ou não activo." + vbCrLf + vbCrLf
        mMsg &= "O nome do computador usado por cada Operador deve ser definido em Computador Habitual no Perfíl do Operador."
        Label05.Text = mMsg
        NicePanel05.HeaderText = "Notas"
        If mSmallScreen Then WindowState = FormWindowState.Maximized

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Deletes any earlier DBF and CDX, then creates the table with PC (20 chars) and OPER (30
    ''' chars). It reopens the table exclusively to build tag TmpCdx1 on PC, which the Seek calls in
    ''' Grid2_DragDrop and xDecideWhatToDo depend on. The ByRef parameter hides the w_file field.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        Dim Handle As Object
        ' Create temporary Table to locate records (Cria a tabela temporária e os indexes)

        ' Erase workfile if it exists (Sapago o eventual ficheiro anterior)
        System.IO.File.Delete(w_file + ".DBF")
        Dim zCdxFile As String = (w_file + ".CDX")
        System.IO.File.Delete(zCdxFile)

        Dim mOpenMode As Integer = 2
        Handle = APOLLO.ApolloAPI.sx_CreateNew(w_file + ".DBF", "Tmp", SDEFOX, mOpenMode)

        APOLLO.ApolloAPI.sx_CreateField("PC", "C", 20, 0)
        APOLLO.ApolloAPI.sx_CreateField("OPER", "C", 30, 0)

        ' Builds the table from the fields declared just above, so both CreateField calls must
        ' come before it.
        APOLLO.ApolloAPI.sx_CreateExec()


        APOLLO.ApolloAPI.sx_Close()

        Handle = APOLLO.ApolloAPI.sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Handle = APOLLO.ApolloAPI.sx_IndexTag(zCdxFile, "TmpCdx1", "PC", 0, 0, "")
        APOLLO.ApolloAPI.sx_Close()

    End Function

    ''' <summary>
    ''' Reads every record of the operator file, opened shared, from top to end into DT1. A blank
    ''' O_PC becomes "Não Definido". Example: three records whose second O_PC is blank give Recno 1,
    ''' 2, 3, with row 2 showing "Não Definido".
    ''' </summary>
    Function Get_Computers()
        ' Clearing first keeps a reload from duplicating rows.
        DT1.Clear()

        mCounter = 0
        DranovikX.XUSE(fPCFOPP, "SHARE")
        APOLLO.ApolloAPI.sx_GoTop()

        Do While APOLLO.ApolloAPI.sx_Eof = False

            mPC = APOLLO.ApolloAPI.sx_GetString("O_PC")
            Dim mOperador = APOLLO.ApolloAPI.sx_GetString("O_NAME")

            If Len(Trim(mPC)) = 0 Then
                mPC = "Não Definido"
            End If

            mCounter = mCounter + 1

            Dim dr As DataRow = DT1.NewRow()

            dr("Computador") = mPC
            dr("Operador") = mOperador
            dr("Recno") = mCounter

            DT1.Rows.Add(dr)

            APOLLO.ApolloAPI.sx_Skip(1)
        Loop
        APOLLO.ApolloAPI.sx_Close()

        Grid1.DataSource = DT1
        Grid1.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.Blue

        Grid1.Focus()
        ' Selecting the first row gives Grid1 an ActiveRow, which the drag handlers read.
        If Grid1.Rows.Count > 0 Then
            Grid1.ActiveRow = Grid1.Rows.Item(0)
            Grid1.Rows.Item(0).Selected = True
        End If

    End Function

    ''' <summary>
    ''' Both required fields are checked before leaving, so a single dialog lists every missing
    ''' item.
    ''' </summary>
    Private Sub btnEnvia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnvia.Click

        mMsg = ""
        If Trim(sAssunto.Text) = "" Then
            mMsg &= vbCrLf + "Assunto é obrigatório"
        End If

        If Trim(sMessage.Text) = "" Then
            mMsg &= vbCrLf + "Texto da mensagem é obrigatório"
        End If
        If Trim(mMsg) <> "" Then
            MsgBox(mMsg, MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Builds "De: name", "Assunto: subject", a blank line, then the text; this is what each
        ' computer receives.
        mMsg = "De: " + Trim(sFrom.Text) + vbCrLf
        mMsg += "Assunto: " + Trim(sAssunto.Text) + vbCrLf + vbCrLf
        mMsg += Trim(sMessage.Text)

        Dim mLista As String = ""

        Dim xHandle As Object
        Dim zPC As String

        ' No index order is set here, so recipients are read in physical record order.
        xHandle = APOLLO.ApolloAPI.sx_Use(w_file, "Temp", OPEN_READONLY, SDEFOX)
        APOLLO.ApolloAPI.sx_GoTop()
        APOLLO.ApolloAPI.sx_Select(xHandle)
        Dim mCounter As Integer = 0
        Do While APOLLO.ApolloAPI.sx_Eof = 0

            zPC = Trim(APOLLO.ApolloAPI.sx_GetString("PC"))
            ' Double quotes are removed from the PC name and trailing backslashes trimmed. Quotes
            ' in the message become single quotes, so each stays a single quoted argument. Shell
            ' does not wait for net send to finish.
            Shell("net send """ & Replace(zPC, """", "").TrimEnd("\"c) & """ """ & Replace(mMsg, """", "'") & """", AppWinStyle.Hide)

            ' Space-separated list with a leading space, e.g. " PC1 PC2", stored in P_TO.
            mLista = mLista & " " & Trim(zPC)

            System.Threading.Thread.Sleep(100)
            ' Counts recipients processed, not messages delivered; net send's result is never
            ' read.
            mCounter = mCounter + 1
            APOLLO.ApolloAPI.sx_Skip(1)
        Loop
        APOLLO.ApolloAPI.sx_Close()

        ' The log record is appended even when the list is empty; then P_TO is empty and the
        ' dialog reports 0 computers.
        DranovikX.XUSE(fPCFMSG, "EXCLUSIVE")
        APOLLO.ApolloAPI.sx_AppendBlank()
        APOLLO.ApolloAPI.sx_PutString("P_FROM", mOper)
        APOLLO.ApolloAPI.sx_PutString("P_FROM_NM", mOperName)
        APOLLO.ApolloAPI.sx_PutString("P_PC", SystemInformation.ComputerName)
        APOLLO.ApolloAPI.sx_PutDateString("P_DATE", Today.ToShortDateString)
        APOLLO.ApolloAPI.sx_PutString("P_TIME", Now.ToShortTimeString)
        APOLLO.ApolloAPI.sx_PutString("P_TO", mLista)
        APOLLO.ApolloAPI.sx_PutString("P_ASSUNTO", Trim(sAssunto.Text))
        APOLLO.ApolloAPI.sx_PutString("P_TEXTO", Trim(sMessage.Text))
        APOLLO.ApolloAPI.sx_Commit()
        APOLLO.ApolloAPI.sx_Close()

        MsgBox("Enviou mensagens para " & mCounter.ToString & " Computadores", MsgBoxStyle.Information)

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Only arms deletion and makes the focused Grid2 row visible; the record is removed on the
    ''' next double click.
    ''' </summary>
    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelete.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid2.ShowCursor = True
        mFunction = "Delete"
        mGridActive = True

    End Sub

    Private Sub Grid2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.DoubleClick
        Call xDecideWhatToDo()
    End Sub

    ''' <summary>
    ''' Takes the PC in column 1 of the current Grid2 row, restores the grid's plain look and seeks
    ''' that PC in TmpCdx1. If found, the record is deleted and packed so it no longer appears when
    ''' Show_Selected rereads the table.
    ''' </summary>
    Private Function xDecideWhatToDo()

        If mGridActive = True Then

            ' Grid2 columns follow Show_Selected's layout: 0 empty, 1 PC, 2 OPER, 3 record number.
            mPC = Grid2.GetData(Grid2.Row, 1)

            Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid2.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid2.ShowCursor = False

            Dim xHandle As Object
            xHandle = APOLLO.ApolloAPI.sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            APOLLO.ApolloAPI.sx_SetOrder(APOLLO.ApolloAPI.sx_TagArea("TmpCdx1"))

            ' Bof and Eof both true means the table has no records, so there is nothing to seek.
            If APOLLO.ApolloAPI.sx_Bof() And APOLLO.ApolloAPI.sx_Eof() Then
                APOLLO.ApolloAPI.sx_Close()
                MsgBox(xLang("Ficheiro vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                Exit Function
            End If

            APOLLO.ApolloAPI.sx_Seek(mPC)

            ' A failed seek leaves Eof true, so a PC that is not found deletes nothing.
            If APOLLO.ApolloAPI.sx_Eof() = False Then
                APOLLO.ApolloAPI.sx_Delete()
                APOLLO.ApolloAPI.sx_Pack()
            End If

            APOLLO.ApolloAPI.sx_Close()

            Show_Selected()
        End If

    End Function

    ''' <summary>
    ''' Zap empties the table and needs the exclusive open used here.
    ''' </summary>
    Private Sub miClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miClearAll.Click
        Dim xHandle As Object
        xHandle = APOLLO.ApolloAPI.sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        APOLLO.ApolloAPI.sx_SetOrder(APOLLO.ApolloAPI.sx_TagArea("TmpCdx1"))
        APOLLO.ApolloAPI.sx_Zap()
        APOLLO.ApolloAPI.sx_Close()
        Show_Selected()
    End Sub

    ''' <summary>
    ''' Empties the table, reopens it read-write and appends every Grid1 row, including "Não
    ''' Definido" ones. Unlike DragDrop, it does no duplicate check, so two operators with the same
    ''' PC give two records.
    ''' </summary>
    Private Sub miSelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSelAll.Click
        Dim xHandle As Object
        xHandle = APOLLO.ApolloAPI.sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        APOLLO.ApolloAPI.sx_SetOrder(APOLLO.ApolloAPI.sx_TagArea("TmpCdx1"))
        APOLLO.ApolloAPI.sx_Zap()
        APOLLO.ApolloAPI.sx_Close()

        xHandle = APOLLO.ApolloAPI.sx_Use(w_file, "Temp", OPEN_READWRITE, SDEFOX)
        APOLLO.ApolloAPI.sx_SetOrder(APOLLO.ApolloAPI.sx_TagArea("TmpCdx1"))

        For mi As Integer = 0 To Grid1.Rows.Count - 1
            mPC = Grid1.Rows(mi).Cells("Computador").Text
            mOP = Grid1.Rows(mi).Cells("Operador").Text
            APOLLO.ApolloAPI.sx_Select(xHandle)
            APOLLO.ApolloAPI.sx_AppendBlank()
            ' Each new record is locked while its fields are written and committed.
            APOLLO.ApolloAPI.sx_Rlock(APOLLO.ApolloAPI.sx_RecNo)
            APOLLO.ApolloAPI.sx_PutString("PC", mPC)
            APOLLO.ApolloAPI.sx_PutString("OPER", mOP)
            APOLLO.ApolloAPI.sx_Commit()
            APOLLO.ApolloAPI.sx_Unlock(APOLLO.ApolloAPI.sx_RecNo)
        Next
        ' CloseAll closes every open work area, not only the temporary table.
        APOLLO.ApolloAPI.sx_CloseAll()
        Show_Selected()
    End Sub

    Private Sub Grid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid1.InitializeLayout
        ' SingleAutoDrag lets dragging a single selected row raise SelectionDrag.
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.SingleAutoDrag
    End Sub

    ''' <summary>
    ''' DoDragDrop blocks until the drop ends. Grid2_DragDrop ignores the cells passed here and uses
    ''' mPC and mOP instead.
    ''' </summary>
    Private Sub Grid1_SelectionDrag(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid1.SelectionDrag
        'Now that the user has started a drag, initiate the drag and drop
        Grid2.DoDragDrop(Grid1.Selected.Cells, DragDropEffects.Copy)

        Dim mIndex = Grid1.ActiveRow.Index
        Dim recno = Grid1.Rows(CType(mIndex, Integer)).Cells("Recno").Text

    End Sub

    ''' <summary>
    ''' DragOver fires repeatedly while hovering, each time copying Grid1's active row into mPC and
    ''' mOP for the drop.
    ''' </summary>
    Private Sub Grid2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid2.DragOver
        e.Effect = DragDropEffects.Copy
        Dim mIndex = Grid1.ActiveRow.Index
        Dim recno = Grid1.Rows(CType(mIndex, Integer)).Cells("Recno").Text
        mPC = Grid1.Rows(CType(mIndex, Integer)).Cells("Computador").Text
        mOP = Grid1.Rows(CType(mIndex, Integer)).Cells("Operador").Text
    End Sub

    Private Sub Grid2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid2.DragDrop
        Dim xHandle As Object

        xHandle = APOLLO.ApolloAPI.sx_Use(w_file, "Temp", OPEN_READWRITE, SDEFOX)
        APOLLO.ApolloAPI.sx_SetOrder(APOLLO.ApolloAPI.sx_TagArea("TmpCdx1"))

        ' Seeking the PC key refuses duplicates: dropping "SALA1" a second time finds it, shows
        ' the warning and appends nothing.
        APOLLO.ApolloAPI.sx_Seek(mPC)

        If APOLLO.ApolloAPI.sx_Eof() Then

            APOLLO.ApolloAPI.sx_AppendBlank()
            APOLLO.ApolloAPI.sx_Rlock(APOLLO.ApolloAPI.sx_RecNo)
            APOLLO.ApolloAPI.sx_PutString("PC", mPC)
            APOLLO.ApolloAPI.sx_PutString("OPER", mOP)
            APOLLO.ApolloAPI.sx_Commit()
            APOLLO.ApolloAPI.sx_Unlock(APOLLO.ApolloAPI.sx_RecNo)
            APOLLO.ApolloAPI.sx_Close()

        Else
            APOLLO.ApolloAPI.sx_Close()
            MsgBox("Já está na lista. Não pode adicionar novamente.", MsgBoxStyle.Exclamation)
            GoTo iExit
        End If

        Show_Selected()

' Jump target that skips Show_Selected when nothing was added.
iExit:

    End Sub

    ''' <summary>
    ''' Rebuilds Grid2 from the temporary table. Each row is the string tab + PC + tab + OPER + tab
    ''' + record number, so column 0 stays empty. Focus then moves to the subject field.
    ''' </summary>
    Function Show_Selected()
        Grid2.Clear()

        Grid2.Rows.Count = 1
        Grid2.Cols(0).Width = 20
        Grid2.Cols(1).Width = 100
        Grid2.Cols(2).Width = 250


        Dim xHandle As Object
        xHandle = APOLLO.ApolloAPI.sx_Use(w_file, "Temp", OPEN_READONLY, SDEFOX)
        APOLLO.ApolloAPI.sx_GoTop()

        Do While APOLLO.ApolloAPI.sx_Eof = False

            Dim mFoo As String = vbTab
            mFoo = mFoo & APOLLO.ApolloAPI.sx_GetString("PC") & vbTab
            mFoo = mFoo & APOLLO.ApolloAPI.sx_GetString("OPER") & vbTab
            mFoo = mFoo & APOLLO.ApolloAPI.sx_RecNo

            Grid2.AddItem(mFoo)
            APOLLO.ApolloAPI.sx_Skip(1)
        Loop

        APOLLO.ApolloAPI.sx_Close()

        sAssunto.Focus()

    End Function

End Class
