' Renumbers a supplier document across the purchase tables, from a form that shows the current
' number and takes a new one. The OK handler checks the input and looks for a clash in PCFENT
' under the same supplier. It then rewrites the number in PCFMOV lines, the PCFENT header, PCFPAY
' and either PCFPFO or PCFPOT. It reads mNumber, mForCode, mDocTp and mConta, which must hold the
' current document's values before the form loads.
Imports Apollo.ApolloAPI

Public Class PCF230_Muda_Número

    Private Sub PCF230_Muda_Número_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        sNew.Focus()
        ' Shows the number being replaced, while the new one is typed into sNew, which gets focus
        ' first.
        sNumber.Text = mNumber

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'Check mandatory fields

        If Trim(sNew.Text) = "" Then
            MsgBox("Novo Número tem de ser introduzido.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' The comparison uses the trimmed input, so the old number padded with spaces is still
        ' rejected as unchanged.
        If Trim(sNew.Text) = mNumber Then
            MsgBox("Novo Número igual ao número actual!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        '-----------------------------------------------------------------------------------------------
        'Check if document already exists
        '
        XUSE(fPCFENT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFENT1"))
        ' The key is the supplier code followed by the new number, e.g. "F001" & "456" gives
        ' "F001456". sx_Eof = 0 means a record was found, which blocks the change.
        sx_Seek(mForCode & sNew.Text)
        If sx_Eof = 0 Then
            'Document already exists show error message and exit procedure
            sx_Close()
            MsgBox("Novo número de documento já existe para esse fornecedor.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        sx_Close()

        '-----------------------------------------------------------------------------------------------
        'First change in all table related with this document  LINHAS
        '
        mMov = XUSE(fPCFMOV, "RW")
        sx_SetOrder(sx_TagArea("PCFMOV1"))
        ' Each pass seeks the old key again instead of stepping to the next record. The loop ends
        ' only when no line matches that key, so it relies on writing A_NUMBER to take each line
        ' out of the key.
        sx_Seek("1" & mForCode & mNumber & mDocTp)            'sort of ENT
        While sx_Eof = 0
            sx_PutString("A_NUMBER", sNew.Text)
            sx_Seek("1" & mForCode & mNumber & mDocTp)
        End While
        sx_Commit()
        sx_Close()

        '-----------------------------------------------------------------------------------------------
        'Change in PCFENT
        '
        XUSE(fPCFENT, "RW")
        sx_SetOrder(sx_TagArea("PCFENT1"))
        sx_Seek(mForCode & mNumber)            'sort of ENT
        If sx_Eof = 0 Then
            sx_Rlock(sx_RecNo)
            sx_PutString("F_NUMBER", sNew.Text)
            sx_Commit()
        End If
        sx_Close()

        '-----------------------------------------------------------------------------------------------
        'Change in PCFPAY
        '
        XUSE(fPCFPAY, "RW")
        sx_SetOrder(sx_TagArea("PCFPAY3"))
        sx_Seek(mConta & mForCode & mNumber)
        If sx_Eof = 0 Then
            sx_Rlock(sx_RecNo)
            sx_PutString("P_DOCUM", sNew.Text)
        End If
        sx_Close()

        '-----------------------------------------------------------------------------------------------
        'Change in PCFPFO or PCFPOT
        '
        Select Case mConta
            Case "F"
                XUSE(fPCFPFO, "RW")
                sx_SetOrder(sx_TagArea("PCFPFO2"))
                ' The type letter in the key is swapped: C searches with D, D with C, and anything
                ' else with F. For example, mDocTp "C", supplier "F001" and number "123" give
                ' "F001D123".
                If mDocTp = "C" Then
                    sx_Seek(mForCode & "D" & mNumber)
                Else
                    If mDocTp = "D" Then
                        sx_Seek(mForCode & "C" & mNumber)
                    Else
                        sx_Seek(mForCode & "F" & mNumber)
                    End If
                End If
                If sx_Eof = 0 Then
                    sx_Rlock(sx_RecNo)
                    sx_PutString("C_DOCUM", sNew.Text)
                End If
                sx_Commit()
                sx_Close()
            Case Else
                XUSE(fPCFPOT, "RW")
                sx_SetOrder(sx_TagArea("PCFPOT2"))
                If mDocTp = "C" Then
                    sx_Seek(mForCode & "D" & mNumber)
                Else
                    If mDocTp = "D" Then
                        sx_Seek(mForCode & "C" & mNumber)
                    Else
                        sx_Seek(mForCode & "F" & mNumber)
                    End If
                End If
                If sx_Eof = 0 Then
                    sx_Rlock(sx_RecNo)
                    sx_PutString("C_DOCUM", sNew.Text)
                End If
                sx_Commit()
                sx_Close()
        End Select

        '-----------------------------------------------------------------------------------------------
        'Message sending 
        MsgBox("Alteração do nº de documento completa!", MsgBoxStyle.Information)

        ' The form closes only after every table is written. Each earlier Exit Sub leaves it open
        ' so the user can try again.
        Me.Dispose()

    End Sub
End Class
