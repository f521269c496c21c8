' Partial form code for an activity screen that keeps its work in a few database tables. Closing
' the form can roll back the activity counter in PCFCNF, using mSubFunction, mSaved and lNumber.
' Each of the four contact buttons copies one contact slot into the summary fields and writes that
' slot to the client's NORVALIA record, found by the client code in mCliCode. The activity-type
' grid is filled from the "K" rows of PCFTAB. Every database routine opens its table with
' LasernetX.XUSE, works on the current Apollo area and closes it, so these routines must not
' overlap.
Partial Public Class NORVALIA_CRM_Actividade_Tipo1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closing the form undoes the counter increment for a new activity ("A") that was never saved,
    ''' when no other form has taken a number since, so the next new activity reuses the number.
    ''' </summary>
    Private Sub btnReturn_Click(sender As System.Object, e As System.EventArgs) Handles btnReturn.Click

        ' Old Apollo After first save Change R_ACTIVNUM Value
        If mSubFunction = "A" And mSaved = False Then
            Dim RecActivNUM As String
            Dim mACTIVNUM As Object
            Dim mNEWACTIVNUM As Object

            ' The counter is on the first record of PCFCNF, which is opened read-write for the
            ' update, and read and written under the lock the load takes it with.
            Call LasernetX.XUSE(Lasernet1.fPCFCNF, "RW")
            Call Apollo.ApolloAPI.sx_GoTop()
            Call Apollo.ApolloAPI.sx_Rlock(Apollo.ApolloAPI.sx_RecNo())
            RecActivNUM = Apollo.ApolloAPI.sx_GetString("R_ACTIVNUM")
            ' Characters 4 to 8 hold the counter and the first three are a prefix, e.g. "ABC00042"
            ' gives 42.
            mACTIVNUM = CInt(Mid(RecActivNUM, 4, 5))
            ' Adding 100000 keeps the leading zeros after the decrement: 42 gives 100041, and
            ' Mid(…, 2, 5) gives "00041", so the value becomes "ABC00041".
            mNEWACTIVNUM = Mid(RecActivNUM, 1, 3) & Mid((100000 + mACTIVNUM) - 1, 2, 5)
            ' Only while the counter still holds this form's number: another form may already hold
            ' the next one.
            If Trim(RecActivNUM) = Trim(lNumber.Text) Then
                Call Apollo.ApolloAPI.sx_PutString("R_ACTIVNUM", mNEWACTIVNUM)
            End If
            Call Apollo.ApolloAPI.sx_Close()
        End If

        ' The form is disposed on every path, whether or not the counter was changed.
        Me.Dispose()
    End Sub
    'Contactos---------------------------------------------------------------------------
    Private Sub xbtn1_Click(sender As System.Object, e As System.EventArgs) Handles xbtn1.Click
        Dim sCMD As Object
        Dim mFound As Boolean
        ' Only the name, phone and email of slot 1 go to the summary fields; the department and
        ' mobile are only written to the table.
        sContact.Text = sNome1.Text


        sPhone.Text = sPhone1.Text
        sEmail.Text = sEmail1.Text

        ' The handle that XUSE returns is passed to sx_Select below, so the seek and writes act on
        ' this NORVALIA area.
        sCMD = LasernetX.XUSE(Lasernet1.fNORVALIA, "RW")

        Call Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA1"))
        ' The first 8 characters of the combo text are the client code that the NORVALIA1 index is
        ' searched on.
        mCliCode = Mid(Me.sCliCode.Text, 1, 8)
        Call Apollo.ApolloAPI.sx_Select(sCMD)
        Call Apollo.ApolloAPI.sx_Seek(mCliCode)
        ' mFound holds the end-of-file flag, so False means the seek found the client and its
        ' record is current.
        mFound = Apollo.ApolloAPI.sx_Eof
        If mFound = False Then
            Call Apollo.ApolloAPI.sx_PutString("C_CONTACT", sNome1.Text)
            ' Slot 1 uses the unnumbered fields C_CONTACT, C_DEPT and C_PHONE1/3/4, and its email
            ' goes into C_PHONE3.
            Call Apollo.ApolloAPI.sx_PutString("C_PHONE3", sEmail1.Text)
            Call Apollo.ApolloAPI.sx_PutString("C_DEPT", sDept1.Text)
            Call Apollo.ApolloAPI.sx_PutString("C_PHONE1", sPhone1.Text)
            Call Apollo.ApolloAPI.sx_PutString("C_PHONE4", sMobile1.Text)
            ' The changes are committed before the table is closed below.
            Call Apollo.ApolloAPI.sx_Commit()
        Else
            MsgBox("Erro: não encontra Cliente", MsgBoxStyle.Critical)
        End If

        Call Apollo.ApolloAPI.sx_Close()

    End Sub

    ''' <summary>
    ''' Does the same as xbtn1 for slot 2, writing to the fields ending in 1.
    ''' </summary>
    Private Sub xbtn2_Click(sender As System.Object, e As System.EventArgs) Handles xbtn2.Click
        Dim sCMD As Object
        Dim mFound As Boolean
        sContact.Text = sNome2.Text

        sPhone.Text = sPhone2.Text
        sEmail.Text = sEmail2.Text


        sCMD = LasernetX.XUSE(Lasernet1.fNORVALIA, "RW")

        Call Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA1"))
        mCliCode = Mid(Me.sCliCode.Text, 1, 8)
        Call Apollo.ApolloAPI.sx_Select(sCMD)
        Call Apollo.ApolloAPI.sx_Seek(mCliCode)
        mFound = Apollo.ApolloAPI.sx_Eof
        If mFound = False Then
            Call Apollo.ApolloAPI.sx_PutString("C_CONTACT1", sNome2.Text)
            Call Apollo.ApolloAPI.sx_PutString("C_EMAIL1", sEmail2.Text)
            Call Apollo.ApolloAPI.sx_PutString("C_DEPT1", sDept2.Text)
            Call Apollo.ApolloAPI.sx_PutString("C_TEL1", sPhone2.Text)
            Call Apollo.ApolloAPI.sx_PutString("C_TELMOV1", sMobile2.Text)
            Call Apollo.ApolloAPI.sx_Commit()
        Else
            MsgBox("Erro: não encontra Cliente", MsgBoxStyle.Critical)
        End If

        Call Apollo.ApolloAPI.sx_Close()
    End Sub

    ''' <summary>
    ''' Slot 3, written to the fields ending in 2.
    ''' </summary>
    Private Sub xbtn3_Click(sender As System.Object, e As System.EventArgs) Handles xbtn3.Click
        Dim sCMD As Object
        Dim mFound As Boolean
        sContact.Text = sNome3.Text


        sPhone.Text = sPhone3.Text
        sEmail.Text = sEmail3.Text


        sCMD = LasernetX.XUSE(Lasernet1.fNORVALIA, "RW")

        Call Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA1"))
        mCliCode = Mid(Me.sCliCode.Text, 1, 8)
        Call Apollo.ApolloAPI.sx_Select(sCMD)
        Call Apollo.ApolloAPI.sx_Seek(mCliCode)
        mFound = Apollo.ApolloAPI.sx_Eof
        If mFound = False Then
            Call Apollo.ApolloAPI.sx_PutString("C_CONTACT2", sNome3.Text)
            Call Apollo.ApolloAPI.sx_PutString("C_EMAIL2", sEmail3.Text)
            Call Apollo.ApolloAPI.sx_PutString("C_DEPT2", sDept3.Text)
            Call Apollo.ApolloAPI.sx_PutString("C_TEL2", sPhone3.Text)
            Call Apollo.ApolloAPI.sx_PutString("C_TELMOV2", sMobile3.Text)
            Call Apollo.ApolloAPI.sx_Commit()
        Else
            MsgBox("Erro: não encontra Cliente", MsgBoxStyle.Critical)
        End If

        Call Apollo.ApolloAPI.sx_Close()
    End Sub

    ''' <summary>
    ''' Slot 4, written to the fields ending in 3.
    ''' </summary>
    Private Sub xbtn4_Click(sender As System.Object, e As System.EventArgs) Handles xbtn4.Click
        Dim sCMD As Object
        Dim mFound As Boolean

        sContact.Text = sNome4.Text


        sPhone.Text = sPhone4.Text
        sEmail.Text = sEmail4.Text


        sCMD = LasernetX.XUSE(Lasernet1.fNORVALIA, "RW")

        Call Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA1"))
        mCliCode = Mid(Me.sCliCode.Text, 1, 8)
        Call Apollo.ApolloAPI.sx_Select(sCMD)
        Call Apollo.ApolloAPI.sx_Seek(mCliCode)
        mFound = Apollo.ApolloAPI.sx_Eof
        If mFound = False Then
            Call Apollo.ApolloAPI.sx_PutString("C_CONTACT3", sNome4.Text)
            Call Apollo.ApolloAPI.sx_PutString("C_EMAIL3", sEmail4.Text)
            Call Apollo.ApolloAPI.sx_PutString("C_DEPT3", sDept4.Text)
            Call Apollo.ApolloAPI.sx_PutString("C_TEL3", sPhone4.Text)
            Call Apollo.ApolloAPI.sx_PutString("C_TELMOV3", sMobile4.Text)
            Call Apollo.ApolloAPI.sx_Commit()
        Else
            MsgBox("Erro: não encontra Cliente", MsgBoxStyle.Critical)
        End If

        Call Apollo.ApolloAPI.sx_Close()
    End Sub

    ''' <summary>
    ''' Fills the sTypeAct grid with the code and description of each activity type in table "K" of
    ''' PCFTAB.
    ''' </summary>
    Public Function xLoadTiposActividade()

        Dim sCMD As Object
        ' Opened in SHARE mode because the table is only read here.
        sCMD = LasernetX.XUSE(Lasernet1.fPCFTAB, "SHARE")
        Call Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFTAB1"))

        Dim iMax As Object = 8
        Dim lenpar As Object
        Dim cod As Object
        Dim linha As Object = 0
        Call Apollo.ApolloAPI.sx_GoTop()
        ' The loop stops at the first record whose T_TABELA is not "K", or at end of file, so
        ' under the PCFTAB1 order the "K" rows must be contiguous from the seek position. If there
        ' is none, the grid stays empty.
        Call Apollo.ApolloAPI.sx_Seek("K")
        ' Clearing first means that calling this again does not add duplicate rows.
        sTypeAct.Clear()
        Do While (Apollo.ApolloAPI.sx_GetString("T_TABELA") = "K" And Apollo.ApolloAPI.sx_Eof = 0)
            ' The new row takes index linha, which counts from 0, with the code in column 0 and
            ' the description in column 1.
            Call sTypeAct.AddRow()
            sTypeAct.set_ItemText(linha, 0, Apollo.ApolloAPI.sx_GetString("T_CODE"))
            sTypeAct.set_ItemText(linha, 1, Apollo.ApolloAPI.sx_GetString("T_DESCR"))
            linha += 1
            Call Apollo.ApolloAPI.sx_Skip(1)
        Loop

        Call Apollo.ApolloAPI.sx_Close()
    End Function

    ''' <summary>
    ''' Shows or hides the follow-up date together with its label Label4.
    ''' </summary>
    Private Sub sFollowupInd_CheckedChanged_1(sender As System.Object, e As System.EventArgs) Handles sFollowupInd.CheckedChanged
        If (Me.sFollowupInd.Checked) Then
            Label4.Visible = True
            sFollowUpDate.Visible = True
        Else
            Label4.Visible = False
            sFollowUpDate.Visible = False
        End If
    End Sub
End Class
