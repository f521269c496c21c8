Imports Apollo.ApolloAPI

' Inventory search for PCFIVL_Lista (written from its caller): mFindInd "Pro" (product, tag PCFINV1) or
' "Mat" (matricula, tag PCFINV4); the item found becomes the list's first row (mPointer) in that tag's order (mSeq).
Public Class PCFINV_Find

    Private Sub PCFINV_Find_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If mFindInd = "Mat" Then Label1.Text = xLang("Matricula", "Plate", "Matricula", "???")
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        xEncontra()
    End Sub

    Private Sub PCFINV_Find_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        ElseIf e.KeyCode = Keys.Enter Then
            e.Handled = True
            xEncontra()
        End If
    End Sub

    Public Function xEncontra()
        Dim mTag As Integer = If(mFindInd = "Mat", 4, 1)
        XUSE(fPCFINV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFINV" & mTag))
        sx_SetSoftSeek(True)
        sx_Seek(UCase(Trim(sChave.Text)))
        sx_SetSoftSeek(False)
        If sx_Eof() Then
            sx_Close()
            MsgBox(xLang("Não existe", "Not found", "No existe", "???"), MsgBoxStyle.Exclamation)
            Return False
        End If
        mPointer = sx_RecNo()
        mSeq = mTag
        sx_Close()
        Me.Dispose()
        Return True
    End Function
End Class
