' Lets the user confirm a status change for the quote record at Dranovik1.mPointer1. On load it
' reads that record's current status, dates and comment, and shows them next to the target status
' held in Dranovik1.mCallFrom. OK writes the target status, the edited status date and the trimmed
' comment back to the record. It then puts the same status and date on each item row in PCFITE
' whose I_ORCAM matches the quote number. The caller must set mPointer1 and mCallFrom before the
' form loads.
Imports Apollo.ApolloAPI

Public Class PCFK29_Muda_Situação

    Private Sub PCFK29_Muda_Situação_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim mDataVar1, mDataVar4, mDataVar3, mDataVar5

        ' The table is opened "SHARE" for reading only, and no record lock is taken on load.
        DranovikX.XUSE(Dranovik1.fPCFORC, "SHARE")

        sx_Go(Dranovik1.mPointer1)

        Dranovik1.mCliCode = sx_GetString("K_CLIENT")
        Dranovik1.mNumber = sx_GetString("K_ORCAM")

        mDataVar1 = sx_GetString("K_STATUS")
        mDataVar4 = Dranovik4.xx_GetDateString("K_ORC_DT")
        mDataVar3 = Dranovik4.xx_GetDateString("K_STAT_DT")
        mDataVar5 = sx_GetString("K_COMM_7")

        sx_Close()

        ' Codes A, B, C, D and X get a label; any other code, such as "Z", is shown as "Z - ???".
        If mDataVar1 = "A" Then

            sStat.Text = "A - ABERTO"

        ElseIf mDataVar1 = "B" Then

            sStat.Text = "B - ENVIADO AO CLIENTE"

        ElseIf mDataVar1 = "C" Then

            sStat.Text = "C - ACEITE NA TOTALIDADE"

        ElseIf mDataVar1 = "D" Then

            sStat.Text = "D - ACEITE PARCIALMENTE"

        ElseIf mDataVar1 = "X" Then

            sStat.Text = "X - NÃO ACEITE"

        Else

            sStat.Text = mDataVar1 & " - ???"

        End If

        ' The same mapping is used for the target status, which this form shows but does not let
        ' the user change.
        If Dranovik1.mCallFrom = "A" Then

            sNewStat.Text = "A - ABERTO"

        ElseIf Dranovik1.mCallFrom = "B" Then

            sNewStat.Text = "B - ENVIADO AO CLIENTE"

        ElseIf Dranovik1.mCallFrom = "C" Then

            sNewStat.Text = "C - ACEITE NA TOTALIDADE"

        ElseIf Dranovik1.mCallFrom = "D" Then

            sNewStat.Text = "D - ACEITE PARCIALMENTE"

        ElseIf Dranovik1.mCallFrom = "X" Then

            sNewStat.Text = "X - NÃO ACEITE"

        Else

            sNewStat.Text = Dranovik1.mCallFrom & " - ???"

        End If


        sOrcDt.Text = mDataVar4
        sStatDt.Text = mDataVar3
        sObs1.Text = mDataVar5

        NicePanel1.HeaderText = "Orçamento " & Dranovik1.mNumber


    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        DranovikX.XUSE(Dranovik1.fPCFORC, "RW")

        sx_Go(Dranovik1.mPointer1)
        ' The record is locked before any field is written.
        sx_Rlock(sx_RecNo)

        ' The number is read again from the record, so the item seek below uses the value stored
        ' there.
        Dranovik1.mNumber = sx_GetString("K_ORCAM")

        sx_PutDateString("K_STAT_DT", sStatDt.Text)
        sx_PutString("K_STATUS", Dranovik1.mCallFrom)
        sx_PutString("K_COMM_7", Trim(sObs1.Text))

        sx_Commit()

        sx_Close()

        DranovikX.XUSE(Dranovik1.fPCFITE, "RW")

        sx_SetOrder(sx_TagArea("PCFITE1"))
        sx_SetDeleted(True)

        ' The loop stops at end of file or at the first row with another number, so it only finds
        ' items that sit next to each other under the PCFITE1 order.
        sx_Seek(Dranovik1.mNumber)

        Do While sx_Eof() = 0 And sx_GetString("I_ORCAM") = Dranovik1.mNumber

            sx_Rlock(sx_RecNo)

            sx_PutDateString("I_STAT_DT", sStatDt.Text)

            sx_PutString("I_STATUS", Dranovik1.mCallFrom)

            sx_Skip(1)

        Loop

        sx_Commit()
        sx_Close()

        MsgBox("Situação do Orçamento foi actualizada", vbInformation + vbOKOnly)

        ' Both OK and Cancel end by disposing the form.
        Me.Dispose()

    End Sub
End Class
