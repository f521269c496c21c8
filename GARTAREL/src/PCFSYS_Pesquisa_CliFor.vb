' Lets the user pick a client or supplier from a list and leaves that record's number in
' mPointerP1. On load, mSubFunction picks the table and index that fill sClient. Find reopens the
' same table and seeks the chosen line's key. Cancel clears the result, and both buttons dispose
' the form.
Imports Apollo.ApolloAPI

Public Class PCFSYS_Pesquisa_CliFor

    Private Sub PCFSYS_Pesquisa_CliFor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sClient.Items.Clear()
        ' "C" selects clients; any other value selects suppliers.
        If mSubFunction = "C" Then
            Me.Text = "Cliente"
            lCli.Text = "Cliente"
            UltraLabel1.Text = "Cliente"
            XUSE(fNORVALIA, "SHARE")
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                ' Code and name are joined with no separator; btnFind seeks on the first 8
                ' characters of this text.
                sClient.Items.Add(sx_GetString("C_CLIENT") + sx_GetString("C_NAME"))
                sx_Skip(1)
            Loop
            sx_Close()
        Else
            Me.Text = "Fornecedor"
            lCli.Text = "Fornecedor"
            UltraLabel1.Text = "Fornecedor"
            XUSE(fPCFFOR, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFOR1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sClient.Items.Add(sx_GetString("F_SUPPLIER") + sx_GetString("F_NAME"))
                sx_Skip(1)
            Loop
            sx_Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Zero means no record was chosen.
        mPointerP1 = 0
        Me.Dispose()
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        If mSubFunction = "C" Then
            XUSE(fNORVALIA, "SHARE")
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_Seek(Mid(sClient.Text, 1, 8)) 'LEFT
            ' A seek ending at end of file leaves mPointerP1 at 0.
            If sx_Eof() = 0 Then
                mPointerP1 = sx_RecNo()
            Else
                mPointerP1 = 0
            End If
            sx_Close()
        Else
            XUSE(fPCFFOR, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFOR1"))
            sx_Seek(Mid(sClient.Text, 1, 8))
            If sx_Eof() = 0 Then
                mPointerP1 = sx_RecNo()
            Else
                mPointerP1 = 0
            End If
            sx_Close()
        End If
        Me.Dispose()
    End Sub
End Class
