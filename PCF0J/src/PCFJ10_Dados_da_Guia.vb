' Lets the user view and change the postal and transport fields of the PCFFCT record whose key is
' mGuiaNum. On load, the table is opened shared, the key is looked up on the PCFFCT1 order, and
' three text boxes are filled if the record exists. On save, the table is reopened read-write, the
' record is locked and overwritten from the boxes, then committed and logged. Each handler opens
' and closes the table itself.
Imports Apollo.ApolloAPI
Imports Dranovik_Classes
Public Class PCFJ10_Dados_da_Guia
    Private Sub PCFJ10_Dados_da_Guia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label4.Text = mGuiaNum

        xSAFT_USE(fPCFFCT, "SHARE")  ' FATURECAO Ficheiro
        sx_SetOrder(sx_TagArea("PCFFCT1"))
        sx_Seek(mGuiaNum)
        ' A zero result means the seek found the record; otherwise the boxes keep their designer
        ' values.
        If sx_Eof() = 0 Then
            sPostal1.Text = sx_GetString("F_POSTAL")
            sPostal2.Text = sx_GetString("F_LPOSTAL")
            sTransp.Text = sx_GetString("F_TRANSP")
        End If
        sx_Close()

    End Sub


    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        ' Purpose	       :   Return

        Me.Dispose()

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim vAlfa As Object

        vAlfa = ""
        xSAFT_USE(fPCFFCT, "RW")  ' FATURECAO Ficheiro
        sx_SetOrder(sx_TagArea("PCFFCT1"))
        sx_Seek(mGuiaNum)
        If sx_Eof() = 0 Then
            sx_Rlock(sx_RecNo())
            ' The client code is captured before writing so the log entry identifies whose record
            ' changed.
            vAlfa = sx_GetString("F_CLIENT")
            sx_PutString("F_POSTAL", sPostal1.Text)
            sx_PutString("F_LPOSTAL", sPostal2.Text)
            sx_PutString("F_TRANSP", sTransp.Text)
            sx_Commit()
            sx_Close()
            MsgBox("Dados Actualizados", vbInformation)
            xLog("ACT DADOS", "CODIGO AT", mGuiaNum, vAlfa, sPostal1.Text, sPostal2.Text, sTransp.Text)

        Else
            sx_Close()
            MsgBox("Falhou a actualização - não encontrou " & mGuiaNum, vbInformation)
        End If

        ' Runs on both branches, so the form closes whether or not the update happened.
        Me.Dispose()
    End Sub
End Class
