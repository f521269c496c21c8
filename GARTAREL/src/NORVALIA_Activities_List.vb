''' <summary>
''' Lists the activity records of one client or supplier in a grid and, for a client, shows and
''' saves that client's details and notes. mCallFrom chooses the client or supplier file, and the
''' shared record number mPointerP2 chooses the record, whose code zCliCode is the key for the
''' activity search. Each data step opens its table with XUSE, moves to a record with sx_Go and
''' closes the table again, so no method relies on a table another one left open. Add, modify and
''' delete pass the chosen activity to a dialog through mSubFunction and mActivRec, or delete it
''' directly, and then rebuild the grid with xShowActividades.
''' </summary>
Public Class NORVALIA_Activities_List
    ''' <summary>
    ''' DT1 is the only table the grid binds to. Its columns are added once, in Load. Recno keeps
    ''' each activity's record number so that modify and delete can find the record again.
    ''' </summary>
    Dim DT1 As New DataTable("Actividades")
    Dim mActivNum As String

    Private Sub NORVALIA_Activities_List_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim column As DataColumn
        column = New DataColumn("Data", GetType(System.String))
        DT1.Columns.Add(column)
        column = New DataColumn("Tipo", GetType(System.String))
        DT1.Columns.Add(column)
        column = New DataColumn("Descrição", GetType(System.String))
        DT1.Columns.Add(column)
        column = New DataColumn("Vend", GetType(System.String))
        DT1.Columns.Add(column)
        column = New DataColumn("Ident", GetType(System.String))
        DT1.Columns.Add(column)
        column = New DataColumn("Recno", GetType(System.Int32))
        DT1.Columns.Add(column)

        ' Both branches read the record at mPointerP2 only to get zCliCode, and zCliCode then
        ' drives the activity search.
        If mCallFrom = "C" Then
            XUSE(fNORVALIA, "SHARE")
            sx_Go(mPointerP2)
            zCliCode = sx_GetString("C_CLIENT")
            zCliName = sx_GetString("C_NAME")
        Else
            XUSE(fPCFFOR, "SHARE")
            sx_Go(mPointerP2)
            zCliCode = sx_GetString("F_SUPPLIER")
            zCliName = sx_GetString("F_NAME")
            ' The details, Salva, the steps and the map are the client file's: for a supplier they would read
            ' or write the client at the supplier's record number.
            NicePanel1.HeaderText = "Actividades p/o Fornecedor " & zCliCode
            btnSave.Enabled = False : btnPrev.Enabled = False : btnNext.Enabled = False : btnMapa.Enabled = False
        End If
        sx_Close()

        ' The client file is opened a second time here to fill the detail fields and the notes.
        If mCallFrom = "C" Then Call xLoadClientDataToScreen(mPointerP2)

        Call xShowActividades()
    End Sub

    Function xShowActividades()
        ' Only the rows are cleared, so this refresh can run again after every navigation or edit
        ' without adding the columns twice.
        DT1.Clear()

        Dim I As Object

        I = XUSE(fPCFMKT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMKT1"))
        sx_Select(I)
        ' The seek uses index PCFMKT1 on zCliCode. The loop then takes consecutive records while
        ' K_CLIENT still matches and the table is not at end of file.
        sx_Seek(zCliCode)
        Do While sx_GetString("K_CLIENT") = zCliCode And sx_Eof() = 0
            Dim row As DataRow
            row = DT1.NewRow()
            row.Item("Data") = xx_GetDateString("K_DATE")
            row.Item("Tipo") = sx_GetString("K_TYPE")
            row.Item("Descrição") = sx_GetString("K_ASSUNTO")
            row.Item("Vend") = sx_GetString("K_VEND")
            row.Item("Ident") = sx_GetString("K_NUMBER")
            row.Item("Recno") = sx_RecNo()
            DT1.Rows.Add(row)
            sx_Skip(1)
        Loop
        sx_CloseAll()

        Grid1.DataSource = DT1

        If Grid1.Rows.Count > 0 Then
            ' For more than 22 rows the active row is the 22nd from the end. For example, with 30
            ' rows it is index 8.
            If Grid1.Rows.Count > 22 Then
                Grid1.ActiveRow = Grid1.Rows(Grid1.Rows.Count - 22)
            Else
                Grid1.ActiveRow = Grid1.Rows(0)
            End If
        End If
        Grid1.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.Blue 'Choose the appropriate color here

        ' Always returns True, and no caller uses the value.
        Return True
    End Function

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        MsgBox("Ainda não está implementado", MsgBoxStyle.Critical)
    End Sub

    ''' <summary>
    ''' The parameter hides the shared mPointerP2, so this method reads the given record but does
    ''' not change which record the form points at.
    ''' </summary>
    Function xLoadClientDataToScreen(ByVal mPointerP2 As Object)

        XUSE(fNORVALIA, "SHARE")
        sx_Go(mPointerP2)
        zCliCode = sx_GetString("C_CLIENT")
        sx_GetString("C_NAME")

        NicePanel1.HeaderText = "Actividades p/o Cliente " & zCliCode

        sCliNm.Text = sx_GetString("C_NAME")
        sContact.Text = sx_GetString("C_CONTACT")
        sAddr1.Text = sx_GetString("C_ADDR_1")
        sAddr2.Text = sx_GetString("C_ADDR_2")
        sCity.Text = sx_GetString("C_CITY")
        sPostal.Text = sx_GetString("C_POSTAL")
        sPtlNm.Text = sx_GetString("C_PTL_NM")
        sPhone1.Text = sx_GetString("C_PHONE1")
        sPhone2.Text = sx_GetString("C_PHONE2")
        ' The e-mail box is stored in C_PHONE3 and sPhone3 in C_PHONE4. btnSave_Click writes the
        ' same mapping, so the two methods must change together.
        sEmail.Text = sx_GetString("C_PHONE3")
        sPhone3.Text = sx_GetString("C_PHONE4")
        sPhone1.Text = sx_GetString("C_PHONE1")
        sPhone2.Text = sx_GetString("C_PHONE2")
        sPhone3.Text = sx_GetString("C_PHONE4")
        sGrupo.Text = sx_GetString("C_GRUPO")
        sObs.Text = sx_GetString("C_WARN")

        sx_Close()

        ' xGetNotes puts the text in mNotesText, which is copied into the notes box.
        xGetNotes("C", zCliCode)
        sNotes.Text = mNotesText

        sCliNm.Focus()

    End Function

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        XUSE(fNORVALIA, "SHARE")
        ' mSeqP picks one of three client indexes, so previous and next follow the same order as
        ' the list the client came from. Any other value leaves the order the table had when it
        ' was opened.
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("NORVALIA1"))
            Case 2
                sx_SetOrder(sx_TagArea("NORVALIA2"))
            Case 3
                sx_SetOrder(sx_TagArea("NORVALIA3"))
        End Select

        sx_Go(mPointerP2)
        ' The move is relative to the current record in the chosen order. At the beginning of the
        ' file the form keeps showing the same client.
        sx_Skip(-1)
        If sx_Bof() Then
            sx_Close()
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' The shared pointer changes only after a successful move, and the details and activities
        ' are then reloaded for the new client.
        mPointerP2 = sx_RecNo()
        sx_Close()

        Call xLoadClientDataToScreen(mPointerP2)
        Call xShowActividades()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        XUSE(fNORVALIA, "SHARE")
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("NORVALIA1"))
            Case 2
                sx_SetOrder(sx_TagArea("NORVALIA2"))
            Case 3
                sx_SetOrder(sx_TagArea("NORVALIA3"))
        End Select

        sx_Go(mPointerP2)
        sx_Skip(1)
        ' This mirrors btnPrev_Click, stopping at end of file instead of at the beginning.
        If sx_Eof() Then
            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If

        mPointerP2 = sx_RecNo()
        sx_Close()

        Call xLoadClientDataToScreen(mPointerP2)
        Call xShowActividades()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        mMsg = ""
        ' A blank or whitespace-only client name is the only check. If it fails, no field and no
        ' note is written.
        If Len(Trim(sCliNm.Text)) = 0 Then
            mMsg = mMsg & "Nome do Cliente tem de ser entrado" & Chr(13) & Chr(10)
        End If

        If Len(Trim(mMsg)) = 0 Then
            XUSE(fNORVALIA, "RW")
            sx_Go(mPointerP2)
            ' The lock is taken before the first field is written and released only after the
            ' commit.
            sx_Rlock(sx_RecNo())     ' Lock Record for writing
            sx_PutString("C_NAME", sCliNm.Text)
            sx_PutString("C_CONTACT", sContact.Text)
            sx_PutString("C_ADDR_1", sAddr1.Text)
            sx_PutString("C_ADDR_2", sAddr2.Text)
            sx_PutString("C_CITY", sCity.Text)
            sx_PutString("C_POSTAL", sPostal.Text)
            sx_PutString("C_PTL_NM", sPtlNm.Text)
            sx_PutString("C_PHONE1", sPhone1.Text)
            sx_PutString("C_PHONE2", sPhone2.Text)
            sx_PutString("C_PHONE3", sEmail.Text)
            sx_PutString("C_PHONE4", sPhone3.Text)
            sx_PutString("C_GRUPO", sGrupo.Text)
            sx_PutString("C_WARN", sObs.Text)

            sx_Commit()
            sx_Unlock(sx_RecNo())
            sx_Close()

            ' Notes are written only when the trimmed text differs from mOrigNotes, the text last loaded or saved.
            If mOrigNotes <> Trim(sNotes.Text) Then
                Call xSaveNotes("C", zCliCode, Trim(sNotes.Text))
                mOrigNotes = Trim(sNotes.Text)
            End If

            MsgBox("Salvou alterações", MsgBoxStyle.Information)

        End If

    End Sub

    Private Sub AdToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdToolStripMenuItem.Click

        ' "A" tells the activity dialog to add a record. The grid is refreshed once the dialog
        ' closes so it shows the result.
        mSubFunction = "A"

        Dim f1 As New NORVALIA_CRM_Actividade_Tipo1
        f1.ShowDialog()

        Call xShowActividades()
    End Sub

    Private Sub ModificaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModificaToolStripMenuItem.Click
        Dim I As Object

        If Grid1.ActiveRow Is Nothing Then Exit Sub
        I = Grid1.ActiveRow.Index
        ' The record number is read back from the hidden Recno cell as text. Together with "M", it
        ' tells the dialog which activity to modify.
        mActivRec = CDbl(Grid1.Rows(I).Cells("Recno").Text)

        mSubFunction = "M"

        Dim f1 As New NORVALIA_CRM_Actividade_Tipo1
        f1.ShowDialog()

        Call xShowActividades()
    End Sub

    Private Sub EliminaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminaToolStripMenuItem.Click

        Dim I As Object

        If Grid1.ActiveRow Is Nothing Then Exit Sub
        I = Grid1.ActiveRow.Index
        mActivRec = CDbl(Grid1.Rows(I).Cells("Recno").Text)

        ' The activity is removed only when the user answers Yes. It is found by its record number
        ' in fPCFMKT, not by its key.
        If MsgBox("Apaga esta Actividade?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.Yes Then

            XUSE(fPCFMKT, "RW")
            sx_Go(mActivRec)
            sx_Rlock(sx_RecNo())
            sx_Delete()
            sx_Close()
            Call xShowActividades()
        End If
    End Sub

    Private Sub ImprimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimeToolStripMenuItem.Click
        MsgBox("Ainda não está implementado", MsgBoxStyle.Critical)
    End Sub

    Private Sub btnMapa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMapa.Click
        ' The map dialog gets no arguments from here.
        Dim f1 As New PCFLOC_Google_Map
        f1.ShowDialog()
    End Sub

End Class
