' A notes editor for one order, quote or invoice record, chosen by mModulo. Each handler opens
' that document's table, goes to record mPointer1, reads the document number and client, closes
' the table, then loads the notes through xGetNotes using a one-letter kind ("N", "O" or "F") plus
' the number. Previous and Next step mPointer1 one record and reload. Save and delete act on the
' same kind-plus-number key. The form reads and updates the shared variables mModulo, mPointer1,
' mNumber, mCliCode, mMsg and mNotesText.
Imports Apollo.ApolloAPI

Public Class PCFL27_Notas

    ''' <summary>
    ''' The branch taken by mModulo decides the table, its field names and the kind letter. If
    ''' mModulo matches no branch, only a warning is shown, and the header and text are then filled
    ''' from whatever mMsg and mNotesText already hold.
    ''' </summary>
    Private Sub PCFL27_Notas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call xSetTooltips()
        If mModulo = "PCFL80" Then
            'Encomenda
            Call XUSE(fPCFECL, "SHARE")

            ' mPointer1 must already hold a valid record number before the form loads, because
            ' nothing here sets it.
            sx_Go(mPointer1)
            mNumber = sx_GetString("E_NUMBER")
            mCliCode = sx_GetString("E_CLIENT")
            mCliName = sx_GetString("E_NAME")
            sx_Close()
            mMsg = "Encomenda " & mNumber & " Cliente " & Trim(mCliCode)
            ' The kind letter "N" passed here is the same letter Salvar_Nota and Remover_Nota use
            ' for an order, so all three address the same note.
            xGetNotes("N", mNumber)
        ElseIf mModulo = "PCFK80" Then
            'Orçamento
            Call XUSE(fPCFORC, "SHARE")

            sx_Go(mPointer1)
            mNumber = sx_GetString("K_ORCAM")
            mCliCode = sx_GetString("K_CLIENT")
            mCliName = sx_GetString("K_NAME")
            sx_Close()
            mMsg = "Orçamento " & mNumber & " Cliente " & Trim(mCliCode)
            xGetNotes("O", mNumber)

        ElseIf mModulo = "PCF180" Then
            'Facturas
            Call XUSE(fPCFFCT, "SHARE")

            sx_Go(mPointer1)
            mNumber = sx_GetString("F_NUMBER")
            mCliCode = sx_GetString("F_CLIENT")
            mCliName = sx_GetString("F_NAME")
            sx_Close()
            ' Invoices take their label from mDocName instead of a fixed word, so the header
            ' depends on that variable's current value.
            mMsg = mDocName & " " & mNumber & " Cliente " & Trim(mCliCode)
            xGetNotes("F", mNumber)
        Else
            MsgBox("mModulo em PCFL28 inválido " & mModulo, MsgBoxStyle.Exclamation)
        End If
        NicePanel1.HeaderText = mMsg
        sNotas.Text = mNotesText
        sNotas.Refresh()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel disposes the form without saving, so any edits in sNotas are lost.
        Me.Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Call Salvar_Nota()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The handler goes back to the current record and skips -1. At the beginning of the file it
    ''' closes the table and exits, leaving mPointer1 and the shown note unchanged. Unsaved edits
    ''' are overwritten by the newly fetched notes.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        If mModulo = "PCFL80" Then
            'Encomenda
            Call XUSE(fPCFECL, "SHARE")
            sx_Go(mPointer1)
            sx_Skip(-1)
            If sx_Bof() Then
                sx_Close()
                MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
                Exit Sub
            End If
            mNumber = sx_GetString("E_NUMBER")
            mCliCode = sx_GetString("E_CLIENT")
            mCliName = sx_GetString("E_NAME")
            ' The new record number is stored before the table is closed, so the next Previous,
            ' Next or save starts from this record.
            mPointer1 = sx_RecNo
            sx_Close()
            mMsg = "Encomenda " & mNumber & " Cliente " & Trim(mCliCode)
            xGetNotes("N", mNumber)
        ElseIf mModulo = "PCFK80" Then
            'Orçamento
            Call XUSE(fPCFORC, "SHARE")
            sx_Go(mPointer1)
            sx_Skip(-1)
            If sx_Bof() Then
                sx_Close()
                MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
                Exit Sub
            End If
            mNumber = sx_GetString("K_ORCAM")
            mCliCode = sx_GetString("K_CLIENT")
            mCliName = sx_GetString("K_NAME")
            mPointer1 = sx_RecNo
            sx_Close()
            mMsg = "Orçamento " & mNumber & " Cliente " & Trim(mCliCode)
            xGetNotes("O", mNumber)
        ElseIf mModulo = "PCF180" Then
            'Facturas
            Call XUSE(fPCFFCT, "SHARE")
            sx_Go(mPointer1)
            sx_Skip(-1)
            If sx_Bof() Then
                sx_Close()
                MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
                Exit Sub
            End If
            mNumber = sx_GetString("F_NUMBER")
            mCliCode = sx_GetString("F_CLIENT")
            mCliName = sx_GetString("F_NAME")
            mPointer1 = sx_RecNo
            sx_Close()
            mMsg = mDocName & " " & mNumber & " Cliente " & Trim(mCliCode)
            xGetNotes("F", mNumber)
        End If
        NicePanel1.HeaderText = mMsg
        sNotas.Text = mNotesText
        sNotas.Refresh()
    End Sub

    ''' <summary>
    ''' This mirrors btnPrev_Click with Skip(1) and an end-of-file check instead of a
    ''' beginning-of-file check.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If mModulo = "PCFL80" Then
            'Encomenda
            Call XUSE(fPCFECL, "SHARE")
            sx_Go(mPointer1)
            sx_Skip(1)
            If sx_Eof() Then
                sx_Close()
                MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
                Exit Sub
            End If
            mNumber = sx_GetString("E_NUMBER")
            mCliCode = sx_GetString("E_CLIENT")
            mCliName = sx_GetString("E_NAME")
            mPointer1 = sx_RecNo
            sx_Close()
            mMsg = "Encomenda " & mNumber & " Cliente " & Trim(mCliCode)
            xGetNotes("N", mNumber)
        ElseIf mModulo = "PCFK80" Then
            'Orçamento
            Call XUSE(fPCFORC, "SHARE")
            sx_Go(mPointer1)
            sx_Skip(1)
            If sx_Eof() Then
                sx_Close()
                MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
                Exit Sub
            End If
            mNumber = sx_GetString("K_ORCAM")
            mCliCode = sx_GetString("K_CLIENT")
            mCliName = sx_GetString("K_NAME")
            mPointer1 = sx_RecNo
            sx_Close()
            mMsg = "Orçamento " & mNumber & " Cliente " & Trim(mCliCode)
            xGetNotes("O", mNumber)
        ElseIf mModulo = "PCF180" Then
            'Facturas
            Call XUSE(fPCFFCT, "SHARE")
            sx_Go(mPointer1)
            sx_Skip(1)
            If sx_Eof() Then
                sx_Close()
                MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
                Exit Sub
            End If
            mNumber = sx_GetString("F_NUMBER")
            mCliCode = sx_GetString("F_CLIENT")
            mCliName = sx_GetString("F_NAME")
            ' If this assignment were removed, the next click would restart from the old record
            ' and save and delete would still target the old number's note.
            mPointer1 = sx_RecNo
            sx_Close()
            mMsg = mDocName & " " & mNumber & " Cliente " & Trim(mCliCode)
            xGetNotes("F", mNumber)
        End If
        NicePanel1.HeaderText = mMsg
        sNotas.Text = mNotesText
        sNotas.Refresh()
    End Sub

    ''' <summary>
    ''' Escape closes the form the same way Cancel does, without saving.
    ''' </summary>
    Private Sub PCFL27_Notas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Only the tooltip on the notes box is set here; the function returns no value.
    ''' </summary>
    Public Function xSetTooltips()
        Dim sMsg
        sMsg = "Introduza ou modifique o texto e depois use o botão Salva para guardar." & vbCrLf & _
               "Faça clique com o botão direito do rato para ver um menu de contexto."
        ToolTip1.SetToolTip(sNotas, sMsg)
    End Function

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Call Remover_Nota()
    End Sub

    Private Sub mxSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxSalva.Click
        Call Salvar_Nota()
        Me.Dispose()
    End Sub

    Private Sub mxDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxDelete.Click
        Call Remover_Nota()
    End Sub

    Private Sub mxReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxReturn.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The delete key is the kind letter followed by mNumber, for example "O" and "123" give
    ''' "O123". It is looked up in fPCFMEM through index tag PCFMEM1. The form is disposed
    ''' afterwards whether or not a note was found.
    ''' </summary>
    Public Function Remover_Nota()
        Dim mSlave As String
        If mModulo = "PCFL80" Then
            mSlave = "N"
        ElseIf mModulo = "PCFK80" Then
            mSlave = "O"
        ElseIf mModulo = "PCF180" Then
            mSlave = "F"
        End If
        ' The table is opened "RW" rather than "SHARE" because this path writes to the table.
        Call XUSE(fPCFMEM, "RW")
        sx_SetOrder(sx_TagArea("PCFMEM1"))
        sx_Seek(mSlave + mNumber)
        If Not sx_Eof() Then
            ' The record is locked before deleting it so that the delete and pack act on the
            ' record the seek found.
            sx_Rlock(sx_RecNo)
            sx_Delete()
            ' sx_Pack physically removes deleted-marked records, so the note cannot be recalled
            ' afterwards.
            sx_Pack()
            sNotas.Text = ""
            sNotas.Refresh()
        End If
        sx_Close()
        Me.Dispose()
    End Function

    ''' <summary>
    ''' The text is trimmed for both the comparison and the save, so adding only leading or trailing
    ''' spaces counts as no change. Both callers dispose the form afterwards, even when nothing was
    ''' saved.
    ''' </summary>
    Public Function Salvar_Nota()
        If mOrigNotes <> Trim(sNotas.Text) Then
            If mModulo = "PCFL80" Then
                Call xSaveNotes("N", mNumber, Trim(sNotas.Text))
            ElseIf mModulo = "PCFK80" Then
                Call xSaveNotes("O", mNumber, Trim(sNotas.Text))
            ElseIf mModulo = "PCF180" Then
                Call xSaveNotes("F", mNumber, Trim(sNotas.Text))
            End If
            MsgBox("Notas Diversas foram guardadas", MsgBoxStyle.Information)
        Else
            MsgBox("Nada foi modificado...", MsgBoxStyle.Exclamation)
        End If
    End Function

End Class
