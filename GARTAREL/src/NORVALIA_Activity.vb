' Lets a user add or modify one activity for the current client, saved as a record in the fPCFMKT
' table, plus its notes. The Load handler fills the status, activity type and technician lists,
' reads the client, and then either loads the record at mActRec ("M" mode) or reserves a new
' activity number. xLoadActivity copies a stored record into the controls and keeps the notes in
' mOrigNotes. btnSave_Click checks the input and writes every field back. The Next/Prev buttons
' move mActRec along the PCFMKT5 order and reload. Every table access opens its file with XUSE,
' moves the cursor and closes it again in the same method, so no cursor state is kept between
' calls.
Imports Apollo.ApolloAPI

Public Class NORVALIA_Activity
    ''' <summary>
    ''' Activity number being edited or added; it is also the key that xGetNotes and xSaveNotes use
    ''' for the notes.
    ''' </summary>
    Private mActivNum As String = ""

    Private Sub NORVALIA_Activity_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mCount As Object
        Dim xx As Object

        sStatus.AllHeaderCaptions = "Situação"

        ' Each status row starts with its one-letter code, and save keeps only that first
        ' character.
        sStatus.ColCount = 1
        sStatus.AddRow()
        sStatus.ItemText(0, 0) = "A - Aberto"
        sStatus.AddRow()
        sStatus.ItemText(1, 0) = "B - Pendente"
        sStatus.AddRow()
        sStatus.ItemText(2, 0) = "C - Fechado"
        sStatus.AddRow()
        sStatus.ItemText(3, 0) = "D - Adiado"
        sStatus.AddRow()
        sStatus.ItemText(4, 0) = "X - Cancelado"

        xLoadTiposActividade()

        XUSE(fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod;Vendedor"
        mCount = sx_RecCount()
        sx_GoTop()

        xx = 0
        ' Only rows whose A_DEPT is "TC" are listed, so xx counts the added rows rather than the
        ' records read, and it becomes MaxVisible.
        Do While sx_Eof() = 0
            If sx_GetString("A_DEPT") = "TC" Then
                sVend.AddRow()
                sVend.ItemText(xx, 0) = sx_GetString("A_CODE")
                sVend.ItemText(xx, 1) = sx_GetString("A_NAME")
                xx = xx + 1
            End If


            sx_Skip(1)
        Loop
        sx_Close()
        sVend.MaxVisible = xx

        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        ' Looks up zCliCode on the NORVALIA1 index; when no record is found the client fields stay
        ' empty and only a message is shown.
        sx_Seek(zCliCode)
        If sx_Eof() = 0 Then
            sClient.Text = sx_GetString("C_CLIENT")
            sCliNm.Text = sx_GetString("C_NAME")
            zCliName = sx_GetString("C_NAME")
            sContact.Text = sx_GetString("C_CONTACT")

        Else
            MsgBox("Erro - falta cliente " & zCliCode)
        End If
        sx_Close()

        ' "M" modifies the record at mActRec; any other value is treated as adding a new activity.
        If mSubFunction = "M" Then
            NicePanel1.HeaderText = "Modifica Actividade"
            xLoadActivity()
        Else
            NicePanel1.HeaderText = "Adiciona Actividade"
            btnNext.Visible = False
            btnPrev.Visible = False
            sFollowUpDate.Text = mNodate

            ' Reserves the next free number by taking it from the first fPCFCNF record, under a
            ' record lock, and committing it before the check. A number that already exists in
            ' fPCFMKT (PCFMKT2 index) is therefore used up anyway, and the loop tries the next
            ' one.
            Do While True
                Dim nextNum As Object
                Dim activNumb As String

                XUSE(fPCFCNF, "RW")
                sx_GoTop()
                sx_Rlock(sx_RecNo())
                activNumb = sx_GetString("R_ACTIVNUM")

                ' The counter is a 3-character prefix plus 5 digits, e.g. "ABC00041": Mid gives
                ' 41, 100001+41 = 100042, Mid("100042",2,5) = "00042", so the result is
                ' "ABC00042".
                nextNum = CInt(Mid(activNumb, 4, 5))
                activNumb = Mid(activNumb, 1, 3) + Mid((100001 + nextNum), 2, 5)

                sx_PutString("R_ACTIVNUM", activNumb)
                sx_Commit()
                sx_Close()

                XUSE(fPCFMKT, "SHARE")
                sx_SetOrder(sx_TagArea("PCFMKT2"))
                sx_Seek(activNumb)

                ' An end-of-file result after the seek means the number is unused, which ends the
                ' loop.
                If sx_Eof() = -1 Then
                    mActivNum = activNumb
                    sx_Close()
                    Exit Do
                Else
                    sx_Close()
                    MsgBox("Número de Actividade já existe: " + activNumb)
                End If
            Loop

            sTypeAct.EditText = ""

            sActivNum.Text = mActivNum
            sDate.Text = Today

            sVend.Text = ""


            'QQQ 13/12/99 ajuste
            sAssunto.Text = ""
            sFollowInd.Checked = False
            'DATE 08-12-2016
            sFollowUpDate.Text = Today
            sStatus.EditText = "A"


            sPlano.Checked = False
            sOrig.Text = mOperID

            sFollowUpDate.Text = mNodate
            sStart.Text = "09:00"
            sEnd.Text = "12:00"
            sx_Close()

            sNotes.Text = ""

            mOrigNotes = ""

        End If

        ' Shows the follow-up date and its label only when the follow-up box is ticked, for both
        ' the load and add paths.
        If sFollowInd.Checked = True Then
            sFollowUpDate.Visible = True
            Label4.Visible = True
        Else
            sFollowUpDate.Visible = False
            Label4.Visible = False
        End If


    End Sub


    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes the form without writing anything.
        Dispose()
    End Sub

    Public Function xLoadActivity()
        Dim mVer1 As Object
        Dim mVer2 As Object
        Dim mVer3 As Object
        Dim mVer4 As Object
        Dim mVer5 As Object
        Dim mEquip1 As Object
        Dim mEquip2 As Object
        Dim mEquip3 As Object
        Dim mEquip4 As Object
        Dim mEquip5 As Object
        Dim mEquip6 As Object
        Dim mEquip7 As Object
        Dim mEquip8 As Object

        ' Reads the record by its record number mActRec, not by key, so mActRec must point to a
        ' valid fPCFMKT record.
        XUSE(fPCFMKT, "SHARE")
        sx_Go(mActRec)
        sTypeAct.EditText = sx_GetString("K_TYPE_ACT")

        mActivNum = sx_GetString("K_NUMBER")
        sActivNum.Text = mActivNum
        sDate.Text = xx_GetDateString("K_DATE")

        sStart.Text = sx_GetString("K_INICIO")
        sEnd.Text = sx_GetString("K_FIM")

        sVend.EditText = sx_GetString("K_VEND")

        sContact.Text = sx_GetString("K_CONTACT")
        sAssunto.Text = sx_GetString("K_ASSUNTO")

        ' "S" means follow-up; any other value clears the box.
        If sx_GetString("K_FLUP_IND") = "S" Then
            sFollowInd.Checked = True
            sFollowUpDate.Text = xx_GetDateString("K_FOLLOW")
        Else
            sFollowInd.Checked = False
        End If
        sFollowUpDate.Text = xx_GetDateString("K_FOLLOW")

        sStatus.EditText = sx_GetString("K_STATUS")


        sOrig.Text = sx_GetString("K_OPER")

        If sx_GetString("K_PLANO") = "S" Then
            sPlano.Checked = True
        Else
            sPlano.Checked = False
        End If

        mVer1 = sx_GetString("K_VER1")
        mVer2 = sx_GetString("K_VER2")
        mVer3 = sx_GetString("K_VER3")
        mVer4 = sx_GetString("K_VER4")
        mVer5 = sx_GetString("K_VER5")
        mEquip1 = sx_GetString("K_EQUIP1")
        mEquip2 = sx_GetString("K_EQUIP2")
        mEquip3 = sx_GetString("K_EQUIP3")
        mEquip4 = sx_GetString("K_EQUIP4")
        mEquip5 = sx_GetString("K_EQUIP5")
        mEquip6 = sx_GetString("K_EQUIP6")
        mEquip7 = sx_GetString("K_EQUIP7")
        mEquip8 = sx_GetString("K_EQUIP8")

        sx_Close()

        ' Cleared first because the text is taken from mNotesText after xGetNotes("K", mActivNum)
        ' returns.
        mNotesText = ""

        xGetNotes("K", mActivNum)
        sNotes.Text = Trim(mNotesText)
        ' Kept so that save rewrites the notes only when the trimmed text has changed.
        mOrigNotes = Trim(mNotesText)
    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim mVer1 As Object
        Dim mVer2 As Object
        Dim mVer3 As Object
        Dim mVer4 As Object
        Dim mVer5 As Object
        Dim mEquip1 As Object
        Dim mEquip2 As Object
        Dim mEquip3 As Object
        Dim mEquip4 As Object
        Dim mEquip5 As Object
        Dim mEquip6 As Object
        Dim mEquip7 As Object
        Dim mEquip8 As Object


        ' Collects every validation failure into one message, so the user sees all the problems at
        ' once and nothing is written.
        mMsg = ""
        If Len(Trim(sTypeAct.EditText)) = 0 Then mMsg = mMsg & "Tipo de Actividade tem de ser entrado" & vbCrLf

        If Len(Trim(sVend.EditText)) = 0 Then mMsg = mMsg & "Técnico tem de ser entrado" & vbCrLf
        ' This is a text comparison. With zero-padded HH:MM values it follows time order: "09:00"
        ' >= "12:00" is false because '0' < '1'.
        If sStart.Text >= sEnd.Text Then mMsg = mMsg & "Fim tem de ser posterior ao Início" & vbCrLf
        If Len(Trim(mMsg)) > 0 Then
            MsgBox(mMsg, MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Only new activities take the verification and equipment labels, copied from the first
        ' fPCFCNF2 record.
        If mSubFunction = "A" Then
            XUSE(fPCFCNF2, "RW")
            sx_GoTop()
            ' The labels are seeded into the settings record only when R_VER1 is blank and
            ' mContrib matches this value; after that, the stored labels are read back.
            If Len(Trim(sx_GetString("R_VER1"))) = 0 And Trim(mContrib) = "500000000" Then
                sx_Rlock(sx_RecNo())
                sx_PutString("R_VER1", "Sanitização de Torneiras")
                sx_PutString("R_VER2", "Pressão de Alimentação")
                sx_PutString("R_VER3", "TDS Rede/Furo")
                sx_PutString("R_VER4", "TDS Aquathin")

                sx_PutString("R_EQUIP1", "Carb 12")
                sx_PutString("R_EQUIP2", "Carb 6")
                sx_PutString("R_EQUIP3", "ADI")
                sx_PutString("R_EQUIP4", "Membrana")
                sx_PutString("R_EQUIP5", "SED10")
                sx_PutString("R_EQUIP6", "100+SED")
                sx_Commit()
            End If

            mVer1 = sx_GetString("R_VER1")
            mVer2 = sx_GetString("R_VER2")
            mVer3 = sx_GetString("R_VER3")
            mVer4 = sx_GetString("R_VER4")
            mVer5 = sx_GetString("R_VER5")
            mEquip1 = sx_GetString("R_EQUIP1")
            mEquip2 = sx_GetString("R_EQUIP2")
            mEquip3 = sx_GetString("R_EQUIP3")
            mEquip4 = sx_GetString("R_EQUIP4")
            mEquip5 = sx_GetString("R_EQUIP5")
            mEquip6 = sx_GetString("R_EQUIP6")
            mEquip7 = sx_GetString("R_EQUIP7")
            mEquip8 = sx_GetString("R_EQUIP8")

            sx_Close()
        End If

        XUSE(fPCFMKT, "RW")
        If mSubFunction = "A" Then
            ' A new record is appended blank and keyed by the reserved number. A modified one is
            ' reached by record number, and its stored K_NUMBER is reloaded into mActivNum.
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            sx_PutString("K_NUMBER", mActivNum)
        Else
            sx_Go(mActRec)
            mActivNum = sx_GetString("K_NUMBER")
            sx_Rlock(sx_RecNo())

        End If

        sx_PutString("K_CLIENT", sClient.Text)
        sx_PutString("K_NAME", sCliNm.Text)
        sx_PutString("K_TYPE_ACT", sTypeAct.EditText)
        sx_PutDateString("K_DATE", sDate.Text)
        sx_PutString("K_INICIO", sStart.Text)
        sx_PutString("K_FIM", sEnd.Text)

        sx_PutString("K_VEND", sVend.EditText)

        sx_PutString("K_CONTACT", sContact.Text)

        sx_PutString("K_ASSUNTO", sAssunto.Text)

        ' With follow-up unticked, mNodate is written instead of whatever the hidden date box
        ' holds.
        If sFollowInd.Checked = True Then
            sx_PutString("K_FLUP_IND", "S")
            sx_PutDateString("K_FOLLOW", sFollowUpDate.Text)
        Else
            sx_PutString("K_FLUP_IND", "N")
            sx_PutDateString("K_FOLLOW", mNodate)
        End If
        'DATE 01-12-2014
        sx_PutDateString("K_STAT_DT", Today.ToShortDateString)


        ' Keeps only the status letter, e.g. "C - Fechado" is stored as "C".
        sx_PutString("K_STATUS", Mid(sStatus.EditText, 1, 1))

        sx_PutString("K_OPER", sOrig.Text)

        If sPlano.Checked = True Then
            sx_PutString("K_PLANO", "S")
        Else
            sx_PutString("K_PLANO", "N")
        End If

        sx_PutDateString("K_PEDE_DT", sDate.Text)
        sx_PutDateString("K_ENTRY_DT", sDate.Text)

        sx_PutString("K_CAMPANHA", "99999999")
        sx_PutString("K_CAMP_NM", "")
        ' The labels are copied only on add, so existing records keep their stored labels.
        If mSubFunction = "A" Then
            sx_PutString("K_VER1", mVer1)
            sx_PutString("K_VER2", mVer2)
            sx_PutString("K_VER3", mVer3)
            sx_PutString("K_VER4", mVer4)
            sx_PutString("K_VER5", mVer5)

            sx_PutString("K_EQUIP1", mEquip1)
            sx_PutString("K_EQUIP2", mEquip2)
            sx_PutString("K_EQUIP3", mEquip3)
            sx_PutString("K_EQUIP4", mEquip4)
            sx_PutString("K_EQUIP5", mEquip5)
            sx_PutString("K_EQUIP6", mEquip6)
            sx_PutString("K_EQUIP7", mEquip7)
            sx_PutString("K_EQUIP8", mEquip8)
        End If
        sx_Commit()
        sx_Close()
        ' Notes are saved separately from the record, under type "K" and the activity number, and
        ' only when they changed.
        If Trim(sNotes.Text) <> mOrigNotes Then
            xSaveNotes("K", mActivNum, Trim(sNotes.Text))
        End If
        If mSubFunction = "A" Then
            MsgBox("Adicionou a Actividade nº " & mActivNum)
        Else
            MsgBox("Salvou a Actividade nº " & mActivNum)
        End If
        Dispose()
    End Sub

    Public Function xLoadTiposActividade()
        Dim wRepeatCount As Object
        Dim z As Object

        XUSE(fPCFTAB, "SHARE")
        ' On PCFTAB1, seeking "K" lands on the first row of table K. The loop then reads the
        ' following rows until T_TABELA changes or the file ends.
        sx_SetOrder(sx_TagArea("PCFTAB1"))  'Tabela , codigo
        wRepeatCount = 8
        sx_GoTop()
        sx_Seek("K")

        z = 0

        sTypeAct.Clear()

        Do While sx_GetString("T_TABELA") = "K" And sx_Eof() = 0
            sTypeAct.AddRow()
            sTypeAct.ItemText(z, 0) = sx_GetString("T_CODE")
            sTypeAct.ItemText(z, 1) = sx_GetString("T_DESCR")
            z = z + 1
            sx_Skip(1)
        Loop
        sx_Close()

        ' After the list is refilled, the selection is set to "NOT".
        sTypeAct.EditText = "NOT"
    End Function

    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNext.Click
        XUSE(fPCFMKT, "SHARE")
        ' Navigation follows the PCFMKT5 index order, starting from mActRec.
        sx_SetOrder(sx_TagArea("PCFMKT5"))
        sx_Go(mActRec)
        sx_Skip(1)
        ' At end of file mActRec keeps its value, so the current record stays on screen.
        If sx_Eof() Then
            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' The new record number is stored before the reload, because xLoadActivity reads the
        ' record through mActRec.
        mActRec = sx_RecNo()
        sx_Close()
        xLoadActivity()

    End Sub

    Private Sub btnPrev_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrev.Click

        XUSE(fPCFMKT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMKT5"))
        sx_Go(mActRec)
        sx_Skip(-1)
        ' The same pattern backwards: at the start of the file nothing is reloaded.
        If sx_Bof() Then
            sx_Close()
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If

        mActRec = sx_RecNo()
        sx_Close()
        xLoadActivity()



    End Sub

    Private Sub sFollowInd_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles sFollowInd.CheckedChanged
        If sFollowInd.Checked = True Then
            sFollowUpDate.Visible = True
            Label4.Visible = True
            ' When a follow-up is ticked and the date still holds mNodate, it is set to 15 days
            ' from today. For example, ticked today, it shows the date 15 days ahead.
            If CDate(sFollowUpDate.Text) = mNodate Then
                sFollowUpDate.Text = DateAdd(DateInterval.Day, 15, Today)
            End If
        Else
            sFollowUpDate.Visible = False
            Label4.Visible = False
        End If

    End Sub

    Private Sub sTypeAct_SelChange(ByVal sender As Object, ByVal e As EventArgs) Handles sTypeAct.SelChange

        ' Fills the subject from the type's description only while the subject is blank, so typed
        ' text is never replaced.
        If Len(Trim(sAssunto.Text)) = 0 Then
            XUSE(fPCFTAB, "SHARE")
            sx_SetOrder(sx_TagArea("PCFTAB1"))

            sx_GoTop()
            ' The key is "K" plus the first 4 characters of the chosen type. For example, type
            ' "ABCD" becomes the seek key "KABCD" on PCFTAB1.
            sx_Seek("K" & Mid(sTypeAct.EditText, 1, 4))
            If sx_Eof() = 0 Then
                sAssunto.Text = Trim(sx_GetString("T_DESCR"))
            End If

            sx_Close()
        End If

    End Sub
End Class
