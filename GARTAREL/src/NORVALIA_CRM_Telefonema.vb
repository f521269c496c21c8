''' <summary>
''' Records a telephone activity for a client as a new PCFMKT record. On load it reserves an
''' activity number by advancing the counter in PCFCNF, repeating until the number is not already in
''' PCFMKT, and then fills the client combo from NORVALIA. The combo switches between lookup by code
''' and lookup by name. xPosCli and xGetContactos turn the selection into Dranovik1.mCliCode,
''' mCliName and mPointerP2, plus the phone list. Save appends the record under the reserved number,
''' and Return gives that number back if nothing was saved. Tables are opened with DranovikX.XUSE
''' and closed with sx_Close before another is opened, so the Apollo calls act on the table opened
''' last.
''' </summary>
Public Class NORVALIA_CRM_Telefonema
    ''' <summary>
    ''' The combo's width doubles as its mode: mWid1 means search by client code (NORVALIA1), mWid2
    ''' means search by name (NORVALIA2). Width checks elsewhere depend on these exact values.
    ''' </summary>
    Dim mWid1 As Integer = 115
    Dim mWid2 As Integer = 300
    Dim mLef As Integer = 418
    ''' <summary>
    ''' This is the x position of CliControl while the combo is wide: 418 + (300 - 115) = 603, which
    ''' keeps the button at the combo's right edge.
    ''' </summary>
    Dim mRig As Integer = mLef + (mWid2 - mWid1)
    Dim mTop1 As Integer = 57
    ''' <summary>
    ''' Set only by btnSave and read by btnReturn, which must not give back a number that a saved
    ''' record now uses.
    ''' </summary>
    Dim mSave As Boolean = False

    Private Sub NORVALIA_CRM_Telefonema_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mNum, mSeq, mActNum
        Dim mOK1 = True
        ' Each pass advances the counter and commits it before checking PCFMKT, so a number that
        ' is already used is skipped and the next pass tries the one after it.
        While mOK1
            DranovikX.XUSE(Dranovik1.fPCFCNF, "RW")
            Apollo.ApolloAPI.sx_GoTop()
            Apollo.ApolloAPI.sx_Rlock(Apollo.ApolloAPI.sx_RecNo())
            mNum = Apollo.ApolloAPI.sx_GetString("R_ACTIVNUM")
            ' A blank prefix means the counter was never set, so numbering starts at ACT00001.
            If Mid(mNum, 1, 3) = Space(3) Then
                mActNum = "ACT00001"
            Else
                mSeq = CInt(Mid(mNum, 4, 5))
                ' Example: "ACT00041" gives 100001 + 41 = 100042, whose characters 2 to 6 are
                ' "00042", so the result is "ACT00042". At 99999 the sum 200000 gives "00000".
                mActNum = Mid(mNum, 1, 3) & Mid(100001 + mSeq, 2, 5)
            End If
            Apollo.ApolloAPI.sx_PutString("R_ACTIVNUM", mActNum)
            Apollo.ApolloAPI.sx_Commit()
            Apollo.ApolloAPI.sx_Close()

            DranovikX.XUSE(Dranovik1.fPCFMKT, "SHARE")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFMKT2"))
            Apollo.ApolloAPI.sx_Seek(mActNum)
            ' Eof of -1 means the seek found no activity with this number. mNum is reassigned
            ' because it still holds the counter's old value.
            If Apollo.ApolloAPI.sx_Eof = -1 Then
                mNum = mActNum
                Apollo.ApolloAPI.sx_Close()
                mOK1 = False
            Else
                Apollo.ApolloAPI.sx_Close()
            End If
        End While
        lNumber.Text = mNum
        sCliCode.Items.Clear()
        DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA1"))
        Apollo.ApolloAPI.sx_GoTop()
        While Apollo.ApolloAPI.sx_Eof() = 0
            ' Items start with the 8-character client code, which sCliCode_AfterCloseUp and
            ' xGetContactos cut back out with Mid(…, 1, 8).
            sCliCode.Items.Add(Apollo.ApolloAPI.sx_GetString("C_CLIENT") & " " & Apollo.ApolloAPI.sx_GetString("C_NAME"))
            Apollo.ApolloAPI.sx_Skip(1)
        End While
        Apollo.ApolloAPI.sx_Close()
        sCliCode.MaxDropDownItems = 50
        sCliCode.DropDownListWidth = 400
        sDate.Text = Today
        ' The follow-up defaults to 15 days after today and is switched on.
        sFollowUpDate.Text = DateAdd(DateInterval.Day, 15, Today)
        sFollowUpInd.Checked = True
        ' Zero means no client has been resolved yet, and btnFicha refuses to open until
        ' xGetContactos sets a record number.
        Dranovik1.mPointerP2 = 0
    End Sub
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Only when nothing was saved and the counter still holds this form's number, steps it back by
        ' one. Example: "ACT00042" gives 100000 + 42 - 1 = 100041, so "ACT00041" is written.
        If not mSave Then
        MsgBox("RECUPERA NÚMERO SÓ SE FOR A ÚLTIMA")
        DranovikX.XUSE(Dranovik1.fPCFCNF, "RW")
        Apollo.ApolloAPI.sx_GoTop()
        Apollo.ApolloAPI.sx_Rlock(Apollo.ApolloAPI.sx_RecNo())
        Dim mNum = Apollo.ApolloAPI.sx_GetString("R_ACTIVNUM")
            Dim mSeq = CInt(Mid(mNum, 4, 5))
            Dim mActNum = Mid(mNum, 1, 3) & Mid(100000 + mSeq - 1, 2, 5)
        If Trim(mNum) = Trim(lNumber.Text) Then Apollo.ApolloAPI.sx_PutString("R_ACTIVNUM", mActNum)
        Apollo.ApolloAPI.sx_Close()
        End if
        ' The form is disposed whether or not the number was returned.
        Me.Dispose()
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        DranovikX.XUSE(Dranovik1.fPCFMKT, "RW")
        ' The new record is appended blank and locked, then filled field by field, and is written
        ' on sx_Close.
        Apollo.ApolloAPI.sx_AppendBlank()
        Apollo.ApolloAPI.sx_Rlock(Apollo.ApolloAPI.sx_RecNo())
        ' After xPosCli or xGetContactos, the combo's Text holds only the client code.
        Apollo.ApolloAPI.sx_PutString("K_CLIENT", sCliCode.Text)
        Apollo.ApolloAPI.sx_PutString("K_NAME", sCliNm.Text)
        Apollo.ApolloAPI.sx_PutString("K_CAMPANHA", "99999999")
        Apollo.ApolloAPI.sx_PutString("K_CAMP_NM", "")
        Apollo.ApolloAPI.sx_PutString("K_NUMBER", lNumber.Text)
        Apollo.ApolloAPI.sx_PutString("K_TYPE_ACT", "TEL")
        ' The form's single date fills the activity, request, entry and status dates.
        Apollo.ApolloAPI.sx_PutDateString("K_DATE", sDate.Text)
        Apollo.ApolloAPI.sx_PutDateString("K_PEDE_DT", sDate.Text)
        Apollo.ApolloAPI.sx_PutDateString("K_ENTRY_DT", sDate.Text)
        Apollo.ApolloAPI.sx_PutString("K_DESCR", sDescr.Text)
        Apollo.ApolloAPI.sx_PutString("K_CONTACT", sContact.Text)
        Apollo.ApolloAPI.sx_PutString("K_STATUS", "B")
        Apollo.ApolloAPI.sx_PutDateString("K_STAT_DT", sDate.Text)
        If sFollowUpInd.Checked = True Then
            Apollo.ApolloAPI.sx_PutString("K_FLUP_IND", "S")
            Apollo.ApolloAPI.sx_PutDateString("K_FOLLOW", sFollowUpDate.Text)
        Else
            Apollo.ApolloAPI.sx_PutString("K_FLUP_IND", "N")
            ' Without a follow-up, K_FOLLOW gets Dranovik1.mNodate rather than the date shown on
            ' the form.
            Apollo.ApolloAPI.sx_PutDateString("K_FOLLOW", Dranovik1.mNodate)
        End If
        Apollo.ApolloAPI.sx_Close()
        ' Notes are stored separately, keyed by "K" and the activity number, after the record is
        ' closed.
        DranovikX.xSaveNotes("K", lNumber.Text, Trim(sNotes.Text))
        MsgBox("Adicionou a Actividade nº " & lNumber.Text)
        mSave = True
        ' Disabling the button stops a second record with the same number from being saved.
        btnSave.Enabled = False
    End Sub
    Private Sub sCliCode_AfterCloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles sCliCode.AfterCloseUp
        ' In code mode, the first 8 characters of the chosen item are its client code, upper-cased
        ' to match the NORVALIA1 key.
        Dim mInputClient = Mid(sCliCode.Value, 1, 8).ToUpper
        If Trim(mInputClient) <> "" Then
            ' In name mode the selection is resolved by name through xPosCli instead.
            If sCliCode.Width = mWid1 Then
                DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA1"))
                Apollo.ApolloAPI.sx_Seek(mInputClient)
                Dranovik1.mCliCode = Apollo.ApolloAPI.sx_GetString("C_CLIENT")
                Dranovik1.mCliName = Apollo.ApolloAPI.sx_GetString("C_NAME")
                Apollo.ApolloAPI.sx_Close()
                ' The combo is cut back to the bare code before xGetContactos reads its Text.
                sCliCode.Value = Dranovik1.mCliCode
                sCliCode.Refresh()
                sDate.Focus()
                xGetContactos()
            Else
                xPosCli()
                sDate.Focus()
            End If
        End If
        ' The list is rebuilt in code order in both branches, because xPosCli has already narrowed
        ' the combo back to code mode.
        sCliCode.Items.Clear()
        DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA1"))
        Apollo.ApolloAPI.sx_GoTop()
        While Apollo.ApolloAPI.sx_Eof() = 0
            sCliCode.Items.Add(Apollo.ApolloAPI.sx_GetString("C_CLIENT") & Apollo.ApolloAPI.sx_GetString("C_NAME"))
            Apollo.ApolloAPI.sx_Skip(1)
        End While
        Apollo.ApolloAPI.sx_Close()
    End Sub
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click
        ' The button toggles the mode. Widening clears the combo to 43 spaces so a name can be
        ' typed; narrowing resolves the typed name first.
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New Point(mRig, mTop1)
            sCliCode.Value = Space(43)
        Else
            xPosCli()
            sDate.Focus()
        End If
        sCliCode.Items.Clear()
        DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
        ' Width is checked again after the toggle, so the list order and item layout follow the
        ' new mode. Name-mode items put the name first, which is what xPosCli reads.
        If sCliCode.Width = mWid1 Then
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA1"))
            Apollo.ApolloAPI.sx_GoTop()
            While Apollo.ApolloAPI.sx_Eof() = 0
                sCliCode.Items.Add(Apollo.ApolloAPI.sx_GetString("C_CLIENT") & Apollo.ApolloAPI.sx_GetString("C_NAME"))
                Apollo.ApolloAPI.sx_Skip(1)
            End While
        Else
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA2"))
            Apollo.ApolloAPI.sx_GoTop()
            While Apollo.ApolloAPI.sx_Eof() = 0
                sCliCode.Items.Add(Apollo.ApolloAPI.sx_GetString("C_NAME") & Apollo.ApolloAPI.sx_GetString("C_CLIENT"))
                Apollo.ApolloAPI.sx_Skip(1)
            End While
        End If
        Apollo.ApolloAPI.sx_Close()
    End Sub
    Private Sub sDate_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sDate.Enter
        ' Moving to the date resolves a name left in the wide combo. In code mode it puts back the
        ' last resolved code.
        If sCliCode.Width = mWid2 Then
            Call xPosCli()
        Else
            sCliCode.Value = Dranovik1.mCliCode
        End If
    End Sub
    Function xPosCli()
        ' Narrowing first means the combo is always back in code mode after this call, whatever
        ' the seek finds.
        CliControl.Location = New Point(mLef, mTop1)
        sCliCode.Width = mWid1
        ' In name mode the first 35 characters of an item are the name part used as the NORVALIA2
        ' key.
        Dim mInputClient = Mid(sCliCode.Value, 1, 35)
        If Trim(mInputClient) <> "" Then
            DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA2"))
            ' Padded to 35 characters so the seek compares against the fixed-width NORVALIA2 key. If
            ' no match is found, the code and name are set to blanks of 8 and 40.
            Apollo.ApolloAPI.sx_Seek(Mid(mInputClient & Space(35), 1, 35))
            If Apollo.ApolloAPI.sx_Eof() = 0 Then
                Dranovik1.mCliCode = Apollo.ApolloAPI.sx_GetString("C_CLIENT")
                Dranovik1.mCliName = Apollo.ApolloAPI.sx_GetString("C_NAME")
                Apollo.ApolloAPI.sx_Close()
            Else
                Apollo.ApolloAPI.sx_Close()
                Dranovik1.mCliCode = Space(8)
                Dranovik1.mCliName = Space(40)
            End If
        Else
            Dranovik1.mCliCode = Space(8)
            Dranovik1.mCliName = Space(40)
        End If
        ' Both Text and Value are set because xGetContactos reads the code from Text.
        sCliCode.Text = Dranovik1.mCliCode
        sCliCode.Value = Dranovik1.mCliCode
        sCliCode.Refresh()
        Call xGetContactos()
 
    End Function
    Function xGetContactos()
        ' XUSE returns the work area it opened, and sx_Select makes that area current before the
        ' seek.
        Dim mWhere = DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA1"))
        ' mCliCode is overwritten with the first 8 characters of the combo text, whatever was
        ' stored before.
        Dranovik1.mCliCode = Mid(sCliCode.Text, 1, 8)
        Apollo.ApolloAPI.sx_Select(mWhere)
        Apollo.ApolloAPI.sx_Seek(Dranovik1.mCliCode)
        If Apollo.ApolloAPI.sx_Eof = 0 Then
            ' A nonzero record number marks a resolved client, which btnFicha checks.
            Dranovik1.mPointerP2 = Apollo.ApolloAPI.sx_RecNo
            sCliCode.Text = Apollo.ApolloAPI.sx_GetString("C_CLIENT")
            sCliNm.Text = Apollo.ApolloAPI.sx_GetString("C_NAME")
            ' The phone list is cleared only when the client is found. If the client is not found,
            ' the previous client's numbers stay listed.
            sPhones.Items.Clear()
            ' Blank phone fields are skipped. The others are listed in this fixed order, each as
            ' stored.
            If Len(Trim(Apollo.ApolloAPI.sx_GetString("C_PHONE1"))) > 0 Then sPhones.Items.Add(Apollo.ApolloAPI.sx_GetString("C_PHONE1"))
            If Len(Trim(Apollo.ApolloAPI.sx_GetString("C_PHONE2"))) > 0 Then sPhones.Items.Add(Apollo.ApolloAPI.sx_GetString("C_PHONE2"))
            If Len(Trim(Apollo.ApolloAPI.sx_GetString("C_PHONE4"))) > 0 Then sPhones.Items.Add(Apollo.ApolloAPI.sx_GetString("C_PHONE4"))
            If Len(Trim(Apollo.ApolloAPI.sx_GetString("C_TEL1"))) > 0 Then sPhones.Items.Add(Apollo.ApolloAPI.sx_GetString("C_TEL1"))
            If Len(Trim(Apollo.ApolloAPI.sx_GetString("C_TELMOV1"))) > 0 Then sPhones.Items.Add(Apollo.ApolloAPI.sx_GetString("C_TELMOV1"))
            If Len(Trim(Apollo.ApolloAPI.sx_GetString("C_TEL2"))) > 0 Then sPhones.Items.Add(Apollo.ApolloAPI.sx_GetString("C_TEL2"))
            If Len(Trim(Apollo.ApolloAPI.sx_GetString("C_TELMOV2"))) > 0 Then sPhones.Items.Add(Apollo.ApolloAPI.sx_GetString("C_TELMOV2"))
            If Len(Trim(Apollo.ApolloAPI.sx_GetString("C_TEL3"))) > 0 Then sPhones.Items.Add(Apollo.ApolloAPI.sx_GetString("C_TEL3"))
            If Len(Trim(Apollo.ApolloAPI.sx_GetString("C_TELMOV3"))) > 0 Then sPhones.Items.Add(Apollo.ApolloAPI.sx_GetString("C_TELMOV3"))
        Else
            MsgBox("Erro: não encontra Cliente", MsgBoxStyle.Critical)

        End If
        Apollo.ApolloAPI.sx_Close()

    End Function

    Private Sub btnFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFicha.Click
        ' mPointerP2 stays zero from load until xGetContactos finds a client.
        If Dranovik1.mPointerP2 = 0 Then
            MsgBox("Seleccione primeiro o Cliente", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim fNORVALIA_CRM_Add_Fic = New NORVALIA_Ficha
        fNORVALIA_CRM_Add_Fic.ShowDialog()
    End Sub
    Private Sub sFollowUpInd_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sFollowUpInd.CheckedChanged
        ' The date is hidden when follow-up is off. btnSave then writes Dranovik1.mNodate instead
        ' of this date.
        If sFollowUpInd.Checked = True Then
            sFollowUpDate.Visible = True
        Else
            sFollowUpDate.Visible = False
        End If
    End Sub
    Private Sub sPhones_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sPhones.Click
        Dim xphone = sPhones.Text
        ' Picking a number replaces any description already typed with "Telefonema " and that
        ' number.
        sDescr.Text = "Telefonema " + xphone
        sDescr.Refresh()
    End Sub
End Class
