' Creates a new activity record and reserves its number before the form is shown. On load it
' advances the R_ACTIVNUM counter in the configuration table, retrying until the number is absent
' from the activity table, and then fills the client, activity-type and technician lists. Save
' appends one activity record with that number, while Cancel before a save steps the counter back.
' Every sx_ call acts on the table most recently opened by DranovikX.XUSE, so each method opens
' its table, reads or writes, and closes it before returning.
Imports Apollo.ApolloAPI

Public Class PCFACT_New
    ''' <summary>
    ''' Set only by a successful save, and read by Cancel to decide whether the reserved number is
    ''' handed back.
    ''' </summary>
    Dim mSave As Boolean
    Private Sub PCFACT_New_Load(ByVal sender As System.Object, _
                ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mFound As Boolean = True
        Dim mNewNumberA

        ' Each pass writes the incremented counter before checking it, so a number already present
        ' in the activity table is skipped for good and the next pass tries the one after it.
        While mFound = True
            DranovikX.XUSE(Dranovik1.fPCFCNF, "RW")
            sx_GoTop()

            Dim mLastNumberA = sx_GetString("R_ACTIVNUM")                   ' Ultimo Numero de Actividade criado
            Dim mLastNumberC = CInt(Val(Mid(mLastNumberA, 4, 5)))           ' Retira o número sequencial do código

            If Mid(mLastNumberA, 1, 3) = Space(3) Then                      ' Caso o contador esteja a Zero ...

                mNewNumberA = "ACT00001"                                    ' ... inicializa o contador

            Else

                ' The stored prefix is kept and the sequence is padded by adding 100001 and
                ' dropping the leading digit, e.g. ACT00041 gives 41, then 100042, then "00042",
                ' then ACT00042; a counter of 99999 yields 00000.
                mNewNumberA = Mid(mLastNumberA, 1, 3) & Mid(100001 + mLastNumberC, 2, 5)            ' Cria Novo Número

            End If

            sx_PutString("R_ACTIVNUM", mNewNumberA)                         ' Grava o novo número de Actividade
            sx_Close()

            ' Procura se o Número de Actividade já existe

            DranovikX.XUSE(Dranovik1.fPCFMKT, "SHARE")
            sx_SetOrder(sx_TagArea("PCFMKT2"))                 ' PCFMKT2 -> K_NUMBER
            sx_Seek(mNewNumberA)

            ' Eof after the seek means no activity uses this number yet, which ends the loop;
            ' otherwise the table is closed and the loop draws the next number.
            If sx_Eof() = True Then
                sx_Close()
                mFound = False
            Else
                sx_Close()
            End If

        End While

        sStart.Text = "09:00"
        sEnd.Text = "10:00"

        lNumber.Text = mNewNumberA
        xLoadClients()
        xLoadTiposActividade()
        xLoadVendedores()

        sDate.Text = Today()
        cbPlano.Checked = False
        Dranovik1.mPointerP2 = 0
        ' Cleared here so that closing the form unsaved steps the counter back.
        mSave = False

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        If mSave = False Then                               ' se grava nao liberta numero

            DranovikX.XUSE(Dranovik1.fPCFCNF, "RW")             ' Liberta o numero de actividade
            sx_GoTop()

            Dim mLastNumberA As String = sx_GetString("R_ACTIVNUM")         ' Ultimo Numero de Actividade criado

            Dim mLastNumberC = CInt(Mid(mLastNumberA, 4, 5))                ' Retira o número sequencial do código
            Dim mNewNumberA

            ' Steps the counter back by one, e.g. ACT00042 gives 100041, "00041", ACT00041, only while
            ' it still holds this form's number (another form may hold the next one).
            mNewNumberA = Mid(mLastNumberA, 1, 3) & Mid(100000 + mLastNumberC - 1, 2, 5)            ' Cria Novo Número

            If Trim(mLastNumberA) = Trim(lNumber.Text) Then
                sx_PutString("R_ACTIVNUM", mNewNumberA)                     ' Grava o novo número de Actividade
            End If
            sx_Close()

        End If

        ' The form is disposed whether or not the counter was changed.
        Me.Dispose()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' Every failed check appends its own line to the shared message, so all problems are shown
        ' together in one box.
        Dranovik1.mMsg = ""
        If Len(Trim(sCliCode.Text)) = 0 Then Dranovik1.mMsg = Dranovik1.mMsg & "Cliente tem de ser entrado" & vbCrLf
        If Len(Trim(sTypeAct.Text)) = 0 Then Dranovik1.mMsg = Dranovik1.mMsg & "Tipo de Actividade tem de ser entrado" & vbCrLf
        If Len(Trim(sVend.Text)) = 0 Then Dranovik1.mMsg = Dranovik1.mMsg & "Técnico tem de ser entrado" & vbCrLf
        ' The times are compared as text, which orders zero-padded HH:MM values correctly, e.g.
        ' "09:00" < "10:00".
        If sStart.Text >= sEnd.Text Then Dranovik1.mMsg = Dranovik1.mMsg & "Fim tem de ser posterior ao Início" & vbCrLf

        If Len(Trim(Dranovik1.mMsg)) > 0 Then
            MsgBox(Dranovik1.mMsg, MsgBoxStyle.Critical)
            Exit Sub
        End If

        DranovikX.XUSE(Dranovik1.fPCFMKT, "RW")
        sx_AppendBlank()
        ' The new blank record is locked by its record number before its fields are written, and
        ' sx_Commit then stores them.
        sx_Rlock(sx_RecNo)

        sx_PutString("K_CLIENT", sCliCode.Text)
        sx_PutString("K_NAME", LTrim(sCliNm.Text))
        sx_PutString("K_NUMBER", lNumber.Text)
        sx_PutString("K_TYPE_ACT", sTypeAct.Text)
        sx_PutDateString("K_DATE", sDate.Text)
        sx_PutString("K_INICIO", sStart.Text)
        sx_PutString("K_FIM", sEnd.Text)
        sx_PutDateString("K_ENTRY_DT", Today())
        sx_PutString("K_ASSUNTO", LTrim(sDescr.Text))
        sx_PutString("K_CONTACT", LTrim(sContact.Text))
        sx_PutString("K_STATUS", "B")
        sx_PutDateString("K_STAT_DT", Today)
        sx_PutString("K_VEND", sVend.Text)
        sx_PutString("K_OPER", Dranovik1.mOperID)
        sx_PutString("K_CAMPANHA", "99999999")
        sx_PutString("K_CAMP_NM", "")

        ' The checkbox is stored as S or N.
        If cbPlano.Checked = True Then
            sx_PutString("K_PLANO", "S")
        Else
            sx_PutString("K_PLANO", "N")
        End If

        sx_Commit()
        sx_Close()

        ' Reset before xSaveNotes, which stores the notes text under type "K" and the activity
        ' number.
        Dranovik1.mNotesRecord = 0
        DranovikX.xSaveNotes("K", lNumber.Text, Trim(sNotes.Text))

        ' Marking the form saved stops Cancel from stepping the counter back, and disabling Save
        ' keeps a second record from being written with the same number.
        mSave = True
        btnSave.Enabled = False
        sCliCode.Focus()

    End Sub

    Private Sub sCliCode_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sCliCode.ValueChanged
    End Sub

    Private Sub sCliCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles sCliCode.KeyPress

        If CShort(Asc(e.KeyChar)) = Keys.Enter Then
            ' List items start with the client code, so the first eight characters, upper-cased,
            ' serve as the seek key on the NORVALIA1 index.
            Dim sCode As String = Mid(CType(sCliCode.Value, String), 1, 8).ToUpper()

            DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")

            sx_SetOrder(sx_TagArea("NORVALIA1"))                 ' NORVALIA1 -> C_CLIENT + C_BRANCH

            sx_Seek(sCode)
            ' The code, name, contact and phone are read from whatever record the seek left
            ' current, and the first two are also stored in shared fields.
            Dranovik1.mCliCode = sx_GetString("C_CLIENT")
            Dranovik1.mCliName = sx_GetString("C_NAME")

            sCliCode.Text = Dranovik1.mCliCode

            sCliNm.Text = Dranovik1.mCliName

            sContact.Text = sx_GetString("C_CONTACT")
            sPhone.Text = sx_GetString("C_PHONE1")
            sx_Close()
            sCliCode.Refresh()

            sTypeAct.Focus()

        End If

    End Sub

    Private Sub sCliCode_AfterCloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles sCliCode.AfterCloseUp

        ' Same lookup as the Enter key path, taken from the text chosen in the dropdown.
        Dim sCode = Mid(sCliCode.Text, 1, 8).ToUpper()

        ' A blank selection returns before the client table is opened.
        If Trim(CType(sCode, String)) = "" Then Exit Sub

        DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")

        sx_SetOrder(sx_TagArea("NORVALIA1"))                 ' NORVALIA1 -> C_CLIENT + C_BRANCH

        sx_Seek(sCode)
        Dranovik1.mCliCode = sx_GetString("C_CLIENT")
        Dranovik1.mCliName = sx_GetString("C_NAME")

        sCliCode.Text = Dranovik1.mCliCode
        sCliNm.Text = Dranovik1.mCliName

        sContact.Text = sx_GetString("C_CONTACT")
        sPhone.Text = sx_GetString("C_PHONE1")
        sx_Close()
        sCliCode.Refresh()
        sTypeAct.Focus()

    End Sub

    Public Function xLoadClients()

        sCliCode.Items.Clear()
        DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")

        sx_SetOrder(sx_TagArea("NORVALIA1"))                 ' NORVALIA1 -> C_CLIENT + C_BRANCH

        sx_GoTop()

        ' One entry per client in index order, each formatted as code, space, name.
        While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT") & " " & sx_GetString("C_NAME"))
            sx_Skip(1)
        End While

        sx_Close()

        sCliCode.MaxDropDownItems = 50

    End Function
    Public Function xLoadTiposActividade()

        sTypeAct.Items.Clear()

        DranovikX.XUSE(Dranovik1.fPCFTAB, "SHARE")

        sx_SetOrder(sx_TagArea("PCFTAB1"))

        sx_GoTop()
        ' Seeking "K" positions on the first row of that table group, and the loop stops at the
        ' first row whose T_TABELA differs or at end of file.
        sx_Seek("K")

        Dim mLast = 0

        sTypeAct.Clear()

        While sx_GetString("T_TABELA") = "K" And sx_Eof() = 0
            sTypeAct.Items.Add(sx_GetString("T_CODE") & " " & sx_GetString("T_DESCR"))
            mLast = mLast + 1
            sx_Skip(1)
        End While

        sx_Close()

        ' The dropdown is sized to show every loaded type plus one row.
        sTypeAct.MaxDropDownItems = mLast + 1

    End Function

    Public Function xLoadVendedores()

        sVend.Items.Clear()
        DranovikX.XUSE(Dranovik1.fPCFVEN, "SHARE")

        Dim mCount = 0
        mCount = sx_RecCount()
        ' This first size comes from the record count and is replaced after the loop by the number
        ' of entries added plus one.
        sVend.MaxDropDownItems = mCount

        sx_GoTop()
        Dim mLast = 0

        While sx_Eof() = 0
            sVend.Items.Add(sx_GetString("A_CODE") & " " & sx_GetString("A_NAME"))
            mLast = mLast + 1
            sx_Skip(1)
        End While

        sx_Close()

        sVend.MaxDropDownItems = mLast + 1

    End Function

End Class
