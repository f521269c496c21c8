' Shows a form for adding, viewing or modifying a follow-up record tied to a quote. On load it
' reads the quote header from the quote table at the position held in mPointer1, fills two fixed
' pick lists and, outside add mode, loads the existing follow-up at mFlupRec. The mode string
' mFunction selects the defaults, the header text and whether saving is offered. Save reopens the
' follow-up table for read-write, appends a record or moves to the existing one, writes every
' field, commits and closes the form. The sx_ calls name no table, so the code opens one with XUSE
' before each group of them and closes it afterwards.
Imports Apollo.ApolloAPI
Imports Microsoft.VisualBasic.Compatibility

Public Class PCFK41_Add_FollowUp

    Private Sub PCFK41_Add_FollowUp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mPointer As Integer

        XUSE(fPCFORC, "SHARE")

        mPointer = mPointer1
        sx_Go(mPointer)

        sCliCode.Text = sx_GetString("K_CLIENT")
        sCliNm.Text = sx_GetString("K_NAME")
        sOrcam.Text = sx_GetString("K_ORCAM")
        sOrcDt.Text = xx_GetDateString("K_ORC_DT")
        ' The value shown is the net amount, K_TOTLIQ minus K_IVA, so a total of 123 with 23 of
        ' tax shows 100.
        sValor.Text = sx_GetDouble("K_TOTLIQ") - sx_GetDouble("K_IVA")

        If mFunction = "Adiciona" Then

            sDate.Text = Now.ToShortDateString
            sHour.Text = Now.ToShortTimeString
            sContact.Text = Trim(sx_GetString("K_CONTACT"))
            sPhone.Text = Trim(sx_GetString(("K_PHONE")))
            ' In add mode the next-contact date defaults to 15 days ahead, so a follow-up entered
            ' on the 1st proposes the 16th.
            sSdate.Text = DateAdd(DateInterval.Day, 15, Now()).ToShortDateString
        End If

        ' The quote table is closed here, before the follow-up table is opened in the non-add
        ' branch below.
        sx_Close()

        Dim mMeio() As String
        'Número máximo de itens visíveis:
        sMeio.AllHeaderCaptions = "Forma"
        sMeio.MaxVisible = 4

        ' ReDim with an upper bound of 4 gives five slots, but only indexes 0 to 3 are filled and
        ' added as rows.
        ReDim mMeio(4)
        mMeio(0) = "TELEFONE"
        mMeio(1) = "EMAIL"
        mMeio(2) = "VISITA"
        mMeio(3) = "FAX"

        Dim i As Object

        For i = 0 To 3
            sMeio.AddRow()
            sMeio.set_ItemText(i, 0, mMeio(i))
        Next i

        'Resultados
        Dim mResult() As String
        sResult.AllHeaderCaptions = "Resultado"
        sResult.MaxVisible = 7

        ReDim mResult(7)
        mResult(0) = "AINDA NÃO DECIDIU"
        mResult(1) = "VAI ENCOMENDAR"
        mResult(2) = "ESTÁ DE FÉRIAS"
        mResult(3) = "AUSENTE"
        mResult(4) = "DESISTIU"
        mResult(5) = "COMPROU NOUTRO LADO"
        mResult(6) = "NÃO ATENDEU"

        For i = 0 To 6
            sResult.AddRow()
            sResult.set_ItemText(i, 0, mResult(i))
        Next i

        ' Add mode preselects the first contact method and hides the next-contact date until
        ' sSegue is ticked.
        If mFunction = "Adiciona" Then
            sMeio.EditText = mMeio(0)
            sSegue.Checked = False
            sSdate.Visible = False
            Label4.Visible = False
        Else

            XUSE(fPCFFLU, "SHARE")
            sx_Go(mFlupRec)

            sContact.Text = Trim(sx_GetString("F_CONTACT"))
            sPhone.Text = Trim(sx_GetString(("F_TEL")))
            sMeio.EditText = sx_GetString("F_MEIO")
            sResult.EditText = Trim(sx_GetString(("F_RESULT")))
            sObs.Text = Trim(sx_GetString(("F_OBS")))
            ' F_SEGUE holds "S" or "N" as written by btnSave_Click, and any other value loads as
            ' unticked.
            If sx_GetString("F_SEGUE") = "S" Then
                sSegue.Checked = True
                sSdate.Visible = True
                Label4.Visible = True
            Else
                sSegue.Checked = False
                sSdate.Visible = False
                Label4.Visible = False
            End If

            ' The date is loaded even when it stays hidden.
            sSdate.Text = xx_GetDateString("F_SDATE")

            sx_Close()
        End If
        sContact.SetFocus()
        If mFunction = "View" Then
            ' View mode only hides the save button, and the fields remain editable.
            btnSave.Visible = False
            NicePanel2.HeaderText = "Visualiza Follow Up"
        ElseIf mFunction = "Modify" Then
            NicePanel2.HeaderText = "Modifica Follow Up"
        Else
            NicePanel2.HeaderText = "Adiciona Follow Up"
        End If

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' The table is opened with "RW" for writing, where the load step opened it with "SHARE"
        ' for reading.
        XUSE(fPCFFLU, "RW")

        If mFunction = "Adiciona" Then
            sx_AppendBlank()
        Else
            sx_Go(mFlupRec)
        End If

        ' The lock applies to the current record, which is either the blank just appended or
        ' mFlupRec.
        sx_Rlock(sx_RecNo)
        sx_PutString("F_CLIENT", sCliCode.Text)
        sx_PutString("F_ORCAM", sOrcam.Text)
        sx_PutDateString("F_DATE", sDate.Text)
        sx_PutString("F_HOUR", sHour.Text)
        sx_PutString("F_OPER", mOper)
        sx_PutString("F_CONTACT", sContact.Text)
        sx_PutString("F_TEL", sPhone.Text)
        sx_PutString("F_MEIO", sMeio.EditText)
        sx_PutString("F_RESULT", sResult.EditText)
        sx_PutString("F_OBS", sObs.Text)
        sx_PutString("F_SEGUE", IIf(sSegue.Checked, "S", "N"))
        ' The next-contact date is written even when sSegue is unticked, so its old or default
        ' value is kept.
        sx_PutDateString("F_SDATE", sSdate.Text)
        sx_Commit()
        sx_Close()
        If mFunction = "Adiciona" Then
            MsgBox("Follow Up adicionado ao ficheiro", vbInformation)
        Else
            MsgBox("Follow Up modificado", vbInformation)
        End If
        Me.Dispose()

    End Sub

    Private Sub sSegue_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSegue.CheckedChanged
        If sSegue.Checked = True Then
            sSdate.Visible = True
            Label4.Visible = True
        Else
            sSdate.Visible = False
            Label4.Visible = False
        End If
    End Sub

    Private Sub sDias_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sDias.Change
        If IsNumeric(sDias.Text) Then
            ' A non-numeric entry leaves the date unchanged, while "7" sets it to seven days after
            ' Today.
            sSdate.Text = DateAdd(DateInterval.Day, CInt(sDias.Text), Today)
        End If
        sSdate.Refresh()
    End Sub
End Class
