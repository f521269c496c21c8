Imports Apollo.ApolloAPI

Public Class NORVALIA_Notas

    Private mOrigNotes As String

    ''' <summary>
    ''' Load method of form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub NORVALIA_Notas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        XUSE(Lasernet1.fNORVALIA, "SHARE")
        sx_GO(Lasernet1.mPointerP2)

        Lasernet2.zCliCode = sx_GetString("C_CLIENT")
        Dim zCliName = sx_GetString("C_NAME")
        Dim zWarn = sx_GetString("C_WARN")
        sx_Close()

        xGetNotes("C", Lasernet2.zCliCode)

        sObs.Text = zWarn
        pNotes.HeaderText = "Cliente " + Trim(Lasernet2.zCliCode) + "-" + Trim(zCliName)
        sNotes.Text = Lasernet1.mNotesText
        ' This must be reset whenever another customer is shown, or the save check compares
        ' against the wrong notes.
        mOrigNotes = Lasernet1.mNotesText

    End Sub

    ''' <summary>
    ''' Return button click event
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Closes without saving, so unsaved edits are lost.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Save button click event
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' Notes are written only when the trimmed editor text differs from the text last loaded or saved for
        ' this customer, so unchanged notes cause no write.
        If mOrigNotes <> Trim(sNotes.Text) Then
            xSaveNotes("C", Lasernet2.zCliCode, Trim(sNotes.Text))
            mOrigNotes = Trim(sNotes.Text)
        End If

        ' The warning is written on every save, changed or not, so the file is reopened read-write
        ' and the record locked first.
        XUSE(Lasernet1.fNORVALIA, "RW")
        sx_GO(Lasernet1.mPointerP2)
        sx_RLOCK(sx_recno)
        sx_PutString("C_WARN", LTrim(sObs.Text))
        sx_COMMIT()
        sx_Close()

    End Sub

    ''' <summary>
    ''' Prev button click event
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        XUSE(Lasernet1.fNORVALIA, "SHARE")
        ' Stepping follows the NORVALIA1 index order, not physical record order.
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        sx_GO(Lasernet1.mPointerP2)
        sx_SKIP(-1)

        ' At the start of the file, the pointer and the shown customer stay as they were.
        If sx_BOF() Then

            sx_Close()
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)

        Else


            ' Saving later writes to this record because the pointer now points here.
            Lasernet1.mPointerP2 = sx_recno
            Lasernet2.zCliCode = sx_GetString("C_CLIENT")
            Dim zCliName = sx_GetString("C_NAME")
            Dim zWarn = sx_GetString("C_WARN")
            sx_Close()

            pNotes.HeaderText = "Cliente " + Trim(Lasernet2.zCliCode) + "-" + Trim(zCliName)
            xGetNotes("C", Lasernet2.zCliCode)

            sNotes.Text = Lasernet1.mNotesText
            sObs.Text = zWarn
            mOrigNotes = Lasernet1.mNotesText

        End If

    End Sub

    ''' <summary>
    ''' Next button click event
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        XUSE(Lasernet1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        sx_GO(Lasernet1.mPointerP2)
        sx_SKIP(1)

        If sx_EOF() Then

            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)

        Else

            Lasernet1.mPointerP2 = sx_recno
            Lasernet2.zCliCode = sx_GetString("C_CLIENT")
            Dim zCliName = sx_GetString("C_NAME")
            Dim zWarn = sx_GetString("C_WARN")
            sx_Close()

            pNotes.HeaderText = "Cliente " + Trim(Lasernet2.zCliCode) + "-" + Trim(zCliName)
            xGetNotes("C", Lasernet2.zCliCode)

            sNotes.Text = Lasernet1.mNotesText
            sObs.Text = zWarn
            mOrigNotes = Lasernet1.mNotesText

        End If

    End Sub

End Class
