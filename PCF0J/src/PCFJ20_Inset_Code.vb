' Records an AT code entered by the user against the PCFFCT record keyed by mGuiaNum. Loading only
' shows the key and opens, seeks and closes the table. Saving first validates the text, then opens
' the table read-write, locks the record, and writes the code. It also writes the fixed type "M",
' status "0" and the current date and time, then commits and logs. A missing record closes the
' form without writing or logging.
Imports Apollo.ApolloAPI
Imports Dranovik_Classes
Public Class PCFJ20_Inset_Code
    Private Sub PCFJ20_Inset_Code_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label2.Text = mGuiaNum

        xSAFT_USE(fPCFFCT, "SHARE")  ' FATURECAO Ficheiro
        sx_SetOrder(sx_TagArea("PCFFCT1"))
        sx_Seek(mGuiaNum)
        sx_Eof()
        sx_Close()

    End Sub


    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        ' Purpose	       :   Return

        Me.Dispose()

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Purpose	       :   Register Code
        Dim vAlfa As Object
        Dim b As String
        b = sCodeAT.Text

        ' Trim applies only to this length test; the untrimmed text is what is stored, so "
        ' 123456789" (twelve characters) is rejected because its trimmed length is nine.
        If Len(Trim(b)) < 10 Then
            MsgBox("Código da AT tem de ser pelo menos 10 caracteres numéricos", vbCritical)
            Exit Sub
        End If
        ' IsNumeric accepts any text that converts to a number, so it runs after the length check
        ' on the same untrimmed value.
        If Not IsNumeric(b) Then
            MsgBox("Código da AT tem de ser 9 caracteres numéricos", vbCritical)
            Exit Sub
        End If

        vAlfa = ""
        xSAFT_USE(fPCFFCT, "RW")  ' FATURECAO Ficheiro
        sx_SetOrder(sx_TagArea("PCFFCT1"))
        sx_Seek(mGuiaNum)
        If sx_Eof() = 0 Then
            sx_Rlock(sx_RecNo())
            vAlfa = sx_GetString("F_CLIENT")
            sx_PutString("F_AT_CODE", b)
            sx_PutString("F_AT_TYPE", "M")
            sx_PutString("F_AT_STAT", "0")
            ' Date and time come from two separate Now reads, each formatted by the current
            ' culture's short format.
            sx_PutDateString("F_AT_DATE", Now.ToShortDateString())
            sx_PutString("F_AT_TIME", Now.ToShortTimeString())
            sx_Commit()
        Else
            ' This path disposes and exits early, so no success message or log entry follows.
            sx_Close()
            MsgBox("Falhou a actualização - não encontrou " & mGuiaNum, vbInformation)
            Me.Dispose()
            Exit Sub
        End If
        sx_Close()
        MsgBox("Código da AT actualizado", vbInformation)
        ' The code and client are logged only after the table is closed on the success path.
        xLog("INTRODUZIO", "CODIGO AT", mGuiaNum, vAlfa, b, "", "")

        Me.Dispose()
    End Sub
End Class
