' Maintains one lettered code table inside the shared PCFTAB file, chosen by mTabela, through a
' grid of its entries and two edit fields. The grid is always rebuilt from the file by
' Get_Table_Items, and each row carries the file record number that later edits and deletes go
' back to. Grid keys, menu items and the save button set mFunction and mTblRec, and
' xDecideWhatToDo and xEditUpdate read that state to choose between loading a row for editing,
' deleting it, or appending a new entry. After every write the file is closed and the grid is
' reloaded, which also puts the form back in Modify mode.
Imports Apollo.ApolloAPI

Public Class PCFTAB_Tabelas
    Dim Tbl As New DataTable("Table")
    ''' <summary>
    ''' Record number of the entry chosen in the grid; 0 means no entry is chosen, and xEditUpdate
    ''' then appends instead of modifying.
    ''' </summary>
    Dim mTblRec As Double = 0
    ''' <summary>
    ''' Set to True by every mode switch, and xDecideWhatToDo acts only while it is True.
    ''' </summary>
    Dim mGridActive As Boolean = True
    ''' <summary>
    ''' Either "Modify", "Delete" or "Add"; it decides what a grid click or Enter does and which
    ''' path xEditUpdate takes.
    ''' </summary>
    Dim mFunction = "Modify"

    ''' <summary>
    ''' mTabela must hold one of the seven known letters before the form loads; it picks the header
    ''' text and the code length allowed in sCode. Any other letter shows an error and disposes the
    ''' form.
    ''' </summary>
    Private Sub PCFTAB_Tabelas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xSetTooltips()
        Get_Table_Items()
        Grid1.Focus()
        If mTabela = "G" Then
            NicePanel1.HeaderText = "Tabela de Tipos de Obras"
            sCode.MaxLength = 1
            sCode.Width = 24
        ElseIf mTabela = "M" Then
            NicePanel1.HeaderText = "Tabela de Motivos"
            sCode.MaxLength = 1
            sCode.Width = 24
        ElseIf mTabela = "X" Then
            NicePanel1.HeaderText = "Tabela de Referências Genéricas (Automático)"
            sCode.MaxLength = 12
            sCode.Width = 90
        ElseIf mTabela = "K" Then
            NicePanel1.HeaderText = "Actividades de Marketing"
            sCode.MaxLength = 3
            sCode.Width = 30
        ElseIf mTabela = "U" Then
            NicePanel1.HeaderText = "Assuntos de Documentos"
            sCode.MaxLength = 12
            sCode.Width = 90
        ElseIf mTabela = "R" Then
            NicePanel1.HeaderText = "Grupos de Documentos"
            sCode.MaxLength = 3
            sCode.Width = 30
        ElseIf mTabela = "Z" Then
            NicePanel1.HeaderText = "Grupos Estatísticos"
            sCode.MaxLength = 6
            sCode.Width = 50
        Else
            MsgBox("Código de Tabela inválido " & mTabela, vbCritical, mSystemName)
            Me.Dispose()
        End If
        If mTabela = "X" Then
            btnLoadRefGen.Visible = True
        Else
            btnLoadRefGen.Visible = False
        End If
    End Sub
    Function xLoadActividades()
        XUSE(fPCFTAB, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFTAB1"))
        ' Only the existing marketing activity entries are removed before the standard ones are
        ' written.
        sx_Seek("K")
        ' Each pass deletes the entry found and seeks "K" again, until that seek ends at end of
        ' file.
        Do While sx_Eof() = 0
            sx_Delete()
            sx_Seek("K")
        Loop
        ' Packing removes the deleted records before the ten standard activities are appended.
        sx_Pack()
        sx_AppendBlank()
        sx_PutString("T_TABELA", "K")
        sx_PutString("T_CODE", "NOT")
        sx_PutString("T_DESCR", "Anotação")
        sx_AppendBlank()
        sx_PutString("T_TABELA", "K")
        sx_PutString("T_CODE", "TEL")
        sx_PutString("T_DESCR", "Telefonema")
        sx_AppendBlank()
        sx_PutString("T_TABELA", "K")
        sx_PutString("T_CODE", "EML")
        sx_PutString("T_DESCR", "Email")
        sx_AppendBlank()
        sx_PutString("T_TABELA", "K")
        sx_PutString("T_CODE", "PRO")
        sx_PutString("T_DESCR", "Proposta")
        sx_AppendBlank()
        sx_PutString("T_TABELA", "K")
        sx_PutString("T_CODE", "VIS")
        sx_PutString("T_DESCR", "Visita")
        sx_AppendBlank()
        sx_PutString("T_TABELA", "K")
        sx_PutString("T_CODE", "REN")
        sx_PutString("T_DESCR", "Reunião")
        sx_AppendBlank()
        sx_PutString("T_TABELA", "K")
        sx_PutString("T_CODE", "SEG")
        sx_PutString("T_DESCR", "Seguimento")
        sx_AppendBlank()
        sx_PutString("T_TABELA", "K")
        sx_PutString("T_CODE", "REC")
        sx_PutString("T_DESCR", "Reclamação")
        sx_AppendBlank()
        sx_PutString("T_TABELA", "K")
        sx_PutString("T_CODE", "PRB")
        sx_PutString("T_DESCR", "Problema")
        sx_AppendBlank()
        sx_PutString("T_TABELA", "K")
        sx_PutString("T_CODE", "AGE")
        sx_PutString("T_DESCR", "Agenda")
        sx_Commit()
        sx_Close()
    End Function
    ''' <summary>
    ''' Fills the grid with every entry whose T_TABELA equals mTabela by seeking that letter in
    ''' PCFTAB1 order and reading forward until the letter changes or the file ends.
    ''' </summary>
    Private Sub Get_Table_Items()
        Dim mText$
        ' Only the fixed header row is kept, so each reload replaces all earlier rows.
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = 3
        Grid1.FocusRect() = 0
        Grid1.HighLight = 0
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ShowCursor = False
        XUSE(fPCFTAB, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFTAB1"))
        sx_Seek(mTabela)
        Do While sx_GetString("T_TABELA") = mTabela And sx_Eof() = 0
            ' A row is a leading empty cell, then code, description and record number, all
            ' tab-separated. xDecideWhatToDo reads the record number from the grid's last column,
            ' so this layout and that read must change together.
            mText = Chr(9)
            mText = mText & sx_GetString("T_CODE") & Chr(9)
            mText = mText & sx_GetString("T_DESCR") & Chr(9)
            mText = mText & sx_RecNo() & Chr(9)
            Grid1.AddItem(mText)
            sx_Skip(1)
        Loop
        sx_Close()
        Grid1.Refresh()
        mFunction = "Modify"
        Me.Focus()
        Grid1.Focus()
    End Sub
    ''' <summary>
    ''' Tooltip texts follow the same table letters as the load handler; a letter outside them
    ''' leaves the code and name tips unset.
    ''' </summary>
    Function xSetTooltips()
        Dim Tip_Grid
        Dim Tip_Code
        Dim Tip_Name

        If mTabela = "G" Then
            Tip_Code = "O código do Tipo de Obra (max. 1 caracter)"
            Tip_Name = "O nome do Tipo de Obra"
        ElseIf mTabela = "M" Then
            Tip_Code = "O código do Motivo (max. 1 caracter)"
            Tip_Name = "A descrição do Motivo"
        ElseIf mTabela = "X" Then
            Tip_Code = "O código da Referência Genérica (max. 12 caracteres)"
            Tip_Name = "A descrição da Referência Genérica"
        ElseIf mTabela = "K" Then
            Tip_Code = "O código do Actividade (3 caracteres)"
            Tip_Name = "A descrição da Actividade"
        ElseIf mTabela = "U" Then
            Tip_Code = "O código do Assunto (max. 3 caracteres)"
            Tip_Name = "A descrição do Assunto"
        ElseIf mTabela = "R" Then
            Tip_Code = "O código do Grupo (max. 3 caracteres)"
            Tip_Name = "A descrição do Assunto"
        ElseIf mTabela = "Z" Then
            Tip_Code = "O código do Grupo (max. 6 caracteres)"
            Tip_Name = "A descrição do Grupo"
        End If
        Dim Tip_ExitForm = "Sai deste ecrã"
        ToolTip1.SetToolTip(Grid1, Tip_Grid)
        ToolTip1.SetToolTip(sCode, Tip_Code)
        ToolTip1.SetToolTip(sName, Tip_Name)
        ToolTip1.SetToolTip(btnReturn, Tip_ExitForm)

    End Function

    Private Sub btnReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub Grid1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.Click
        xDecideWhatToDo()
    End Sub
    ''' <summary>
    ''' Acts on the current grid row according to mFunction: in Modify it copies the stored code and
    ''' description into the edit fields, and in Delete it removes the record after a confirmation.
    ''' </summary>
    Function xDecideWhatToDo()
        If mGridActive = True Then
            ' Clicks on the header rows are ignored.
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            mTblRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Grid1.FocusRect() = 0
            Grid1.HighLight = 0
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            If mFunction = "Modify" Then
                XUSE(fPCFTAB, "RW")
                sx_Go(mTblRec)
                sCode.Text = sx_GetString("T_CODE")
                sName.Text = sx_GetString("T_DESCR")
                sx_Close()
                sCode.Focus()
            End If
            If mFunction = "Delete" Then
                If MsgBox("Tem a certeza?", vbYesNo, "Elimina") = vbYes Then
                    XUSE(fPCFTAB, "EXCLUSIVE")
                    sx_Go(mTblRec)
                    sx_Delete()
                    ' Packing renumbers records, so the stored record number is cleared and the
                    ' grid reloaded to take the new numbers.
                    sx_Pack()
                    sx_Close()
                    mTblRec = 0
                    Get_Table_Items()
                End If
            End If
        End If
    End Function
    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        Dim KeyAsc As Short

        KeyAsc = Asc(e.KeyChar)

        'ESC
        If KeyAsc = Keys.Escape Then
            ' Escape only drops the row highlight; mFunction stays as it was.
            Grid1.FocusRect() = 0
            Grid1.HighLight = 0
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub
        ElseIf e.KeyChar = "/" Then
            ContextMenuStrip1.Show(Me, New Point(450, 200))
        ElseIf KeyAsc = Keys.Enter Then
            If mGridActive = True Then
                xDecideWhatToDo()
            End If
            Exit Sub
        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then
            ' Add mode with mTblRec at 0 makes the next save append, with the fields pre-filled
            ' with spaces.
            sCode.Text = Space(1)
            sName.Text = Space(30)
            mTblRec = 0
            mFunction = "Add"
            sCode.Focus()
        ElseIf e.KeyChar = "M" Or e.KeyChar = "m" Then
            ' Modify and delete modes show a solid green focus cell so the user can see a row is
            ' about to be picked.
            Grid1.HighLight = 2
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            Grid1.Refresh()
            Grid1.Focus()
            mGridActive = True
            mFunction = "Modify"
            Exit Sub
        ElseIf e.KeyChar = "E" Or e.KeyChar = "e" Then
            Grid1.HighLight = 2
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            Grid1.Refresh()
            Grid1.Focus()
            mGridActive = True
            mFunction = "Delete"
            Exit Sub
        ElseIf e.KeyChar = "I" Or e.KeyChar = "i" Then
            ' Report settings are stored in shared fields before the CRPrint dialog is shown.
            mReport = mPath8 & "CR_PCFTAB.rpt"
            mFilter = ""
            mSubRep = ""
            mChangeSeq = True
            If mTabela = "G" Then
                mRepName = "Tabela de Tipos de Obras"
            ElseIf mTabela = "M" Then
                mRepName = "Tabela de Motivos"
            ElseIf mTabela = "X" Then
                mRepName = "Tabela de Referências Genéricas"
            ElseIf mTabela = "K" Then
                mRepName = "Tabela de Actividades de Marketing"
            ElseIf mTabela = "U" Then
                mRepName = "Tabela de Assuntos de Documentos"
            ElseIf mTabela = "R" Then
                mRepName = "Grupos de Documentos"
            ElseIf mTabela = "Z" Then
                mRepName = "Grupos Estatísticos"
            End If

            Dim mCRPrint As New CRPrint

            mCRPrint.ShowDialog()
            mCRPrint.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Saves the edit fields and returns True only after a write; on each early exit the result
    ''' stays unset, so btnSave clears the fields only on success.
    ''' </summary>
    Function xEditUpdate()
        If Trim(sCode.Text) = "" Or Trim(sName.Text) = "" Then
            MsgBox("Código e nome têm de ser entrados", vbExclamation)
            sCode.Focus()
            Exit Function
        End If
        ' Marketing activity codes must be exactly three characters once trimmed, e.g. "TEL"
        ' passes and "TE" is refused.
        If mTabela = "K" And Len(Trim(sCode.Text)) <> 3 Then
            MsgBox("Código de Actividade tem de ter 3 caracteres", vbExclamation)
            sCode.Focus()
            Exit Function
        End If
        ' Modify rewrites only T_DESCR of the chosen record; a changed code in sCode is not
        ' written.
        If mFunction = "Modify" And mTblRec > 0 Then
            XUSE(fPCFTAB, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFTAB1"))
            sx_Go(mTblRec)
            sx_PutString("T_DESCR", sName.Text)
            sx_Commit()
            sx_Close()
            mTblRec = 0
            Get_Table_Items()
            Grid1.Focus()
            xEditUpdate = True
            Exit Function
        End If
        ' Reached for Add, or when Modify has no chosen record; both append a new entry.
        XUSE(fPCFTAB, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFTAB1"))
        ' The key is the table letter followed by the code as typed; only an entry whose code
        ' equals the typed one counts as an existing entry.
        sx_Seek(mTabela & sCode.Text)
        ' Trimming on both sides makes "TEL " and "TEL" count as the same code.
        If Not sx_Eof() AndAlso Trim(sx_GetString("T_CODE")) = Trim(sCode.Text) Then
            sx_Close()
            MsgBox("Essa entrada já existe", vbExclamation)
        Else
            ' The entry is written with the table letter so that Get_Table_Items and the duplicate
            ' seek find it.
            sx_AppendBlank()
            sx_PutString("T_TABELA", mTabela)
            sx_PutString("T_CODE", sCode.Text)
            sx_PutString("T_DESCR", sName.Text)
            sx_Commit()
            sx_Close()
            Get_Table_Items()
            mFunction = "Modify"
            Grid1.Focus()
            xEditUpdate = True
        End If
    End Function
    Private Sub sCode_KeyDownEvent(ByVal sender As Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sCode.KeyDownEvent
        ' Escape abandons the edit by reloading the grid, which also resets the mode to Modify;
        ' the typed text stays in the fields.
        If e.keyCode = Keys.Escape Then
            Get_Table_Items()
            Grid1.Focus()
            Exit Sub
        End If
    End Sub
    Private Sub sName_KeyDownEvent(ByVal sender As Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sName.KeyDownEvent
        ' Tab or Enter in the description field saves, so the usual flow is code, then
        ' description, then Enter.
        If e.keyCode = Keys.Tab Or e.keyCode = Keys.Enter Then
            xEditUpdate()
            Exit Sub
        ElseIf e.keyCode = Keys.Escape Then
            Get_Table_Items()
            Grid1.Focus()
            Exit Sub
        End If
    End Sub
    Private Sub PCFTAB_Tabelas_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        Grid1.Focus()
    End Sub
    ''' <summary>
    ''' Rebuilds the generic reference table: all "X" entries are deleted and packed first, which
    ''' leaves xLoadRefGenericas with an empty table letter, so it refills it from the products
    ''' file.
    ''' </summary>
    Private Sub btnLoadRefGen_Click(sender As Object, e As EventArgs) Handles btnLoadRefGen.Click
        XUSE(fPCFTAB, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFTAB1"))
        sx_Seek("X")
        Do While sx_Eof() = 0
            sx_Delete()
            sx_Seek("X")
        Loop
        sx_Pack()
        sx_Close()
        xLoadRefGenericas()
        Get_Table_Items()
        MsgBox("Fez reload das Referências Genéricas a partir do ficheiro de Produtos", vbInformation, mSystemName)
    End Sub

    ''' <summary>
    ''' Fills table "X" from the P_REF_GEN values of the products file, but only when no "X" entry
    ''' exists yet.
    ''' </summary>
    Function xLoadRefGenericas()
        Dim r1
        ' The two open calls return work area handles, and sx_Select switches between them so
        ' reads come from products and writes go to PCFTAB.
        r1 = XUSE(fPCFTAB, "RW")
        sx_SetOrder(sx_TagArea("PCFTAB1"))
        Dim r2
        r2 = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO4"))
        sx_Select(r1)
        sx_Seek("X")
        If sx_Eof() = -1 Then
            ' Vai buscar ao ficheiro de produtos
            sx_Select(r2)
            sx_GoTop()
            ' mLast holds the previous value written, so a value is skipped only when it equals
            ' the one just before it in PCFPRO4 order; e.g. A, A, B gives entries A and B.
            mLast = ""
            Do While sx_Eof() = 0
                Dim mVar1 = sx_GetString("P_REF_GEN")
                ' Blank references are never written, and each new value becomes both the code and
                ' the description.
                If mVar1 <> mLast And Trim(mVar1) <> "" Then
                    sx_Select(r1)
                    sx_AppendBlank()
                    sx_PutString("T_TABELA", "X")
                    sx_PutString("T_CODE", mVar1)
                    sx_PutString("T_DESCR", mVar1)
                    sx_Commit()
                    mLast = mVar1
                    sx_Select(r2)
                End If
                sx_Skip(1)
            Loop
        End If
        ' Both work areas opened here are closed together.
        sx_CloseAll()
    End Function

    Private Sub btnLoadStd_Click(sender As Object, e As EventArgs)
        xLoadActividades()
        Get_Table_Items()
    End Sub

    ''' <summary>
    ''' The fields are cleared only when the save succeeded, so a refused entry stays in place for
    ''' correction.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If xEditUpdate() = True Then
            sCode.Text = ""
            sName.Text = ""
        End If
    End Sub
    Private Sub AdicionaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdicionaToolStripMenuItem.Click
        ' The fields are padded with spaces sized from the code field's maximum length and from
        ' its width.
        sCode.Text = Space(sCode.MaxLength)
        sName.Text = Space(sCode.Width)
        mTblRec = 0
        sCode.Focus()
        mFunction = "Add"
    End Sub
    Private Sub ModificaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModificaToolStripMenuItem.Click
        Grid1.HighLight = 2
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        ' Modify and delete from the menu start at the first visible row.
        Grid1.Row = Grid1.TopRow
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Modify"
    End Sub

    Private Sub EliminaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EliminaToolStripMenuItem.Click
        Grid1.HighLight = 2
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Row = Grid1.TopRow
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Delete"
    End Sub

    Private Sub ImprimeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImprimeToolStripMenuItem.Click
        mReport = mPath8 & "CR_PCFTAB.rpt"
        ' The report file must exist under mPath8 before any report setting is stored; otherwise
        ' only a warning is shown.
        If System.IO.File.Exists(mReport) Then
            mFilter = ""
            mSubRep = ""
            mChangeSeq = True
            If mTabela = "G" Then
                mRepName = "Tabela de Tipos de Obras"
            ElseIf mTabela = "M" Then
                mRepName = "Tabela de Motivos"
            ElseIf mTabela = "X" Then
                mRepName = "Tabela de Referências Genéricas"
            ElseIf mTabela = "K" Then
                mRepName = "Actividades de Marketing"
            ElseIf mTabela = "U" Then
                mRepName = "Tabela de Assuntos de Documentos"
            ElseIf mTabela = "R" Then
                mRepName = "Grupos de Documentos"
            ElseIf mTabela = "Z" Then
                mRepName = "Grupos Estatísticos"
            End If

            Dim mCRPrint As New CRPrint

            mCRPrint.ShowDialog()
            mCRPrint.Dispose()
        Else
            MsgBox("Falta definir este mapa " & mReport, vbExclamation)
        End If

    End Sub

End Class
