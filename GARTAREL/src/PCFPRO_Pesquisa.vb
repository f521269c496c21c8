' Seeks a typed key in the product file under the index that mFindInd picks, then passes the
' position back to the list form through shared variables. The Load handler sets the prompt and
' length limit; OK or Enter runs xEncontraPro, while Escape or Cancel close the form and change
' nothing.
Imports Apollo.ApolloAPI

' Product search for PCFPRO_Lista: mFindInd "Cod" (code), "Nom" (name), "Ref" (supplier reference)
' or "Gen" (generic reference) picks the tag; a product found becomes the list's first row
' (mPointerP1) in that tag's order (mSeqP), and the list's filter is cleared.
Public Class PCFPRO_Pesquisa

    Private Sub PCFPRO_Pesquisa_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case mFindInd
            Case "Cod"
                Label1.Text = xLang("Código do produto", "Product code", "Código del producto", "???")
                ' Only code and name searches set a length here; the other two keep the text box's
                ' existing limit.
                sChave.MaxLength = 16
            Case "Nom"
                Label1.Text = xLang("Nome do produto", "Product name", "Nombre del producto", "???")
                sChave.MaxLength = 35
            Case "Ref"
                Label1.Text = xLang("Referência do fornecedor", "Supplier reference", "Referencia del proveedor", "???")
            Case "Gen"
                Label1.Text = xLang("Referência genérica", "Generic reference", "Referencia genérica", "???")
        End Select
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        xEncontraPro()
    End Sub

    Private Sub PCFPRO_Pesquisa_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        ElseIf e.KeyCode = Keys.Enter Then
            e.Handled = True
            xEncontraPro()
        End If
    End Sub

    Public Function xEncontraPro()
        Dim mSeq As Integer
        XUSE(fPCFPRO, "SHARE")
        Select Case mFindInd
            Case "Nom" : mSeq = 2
            Case "Ref" : mSeq = 3
            Case "Gen" : mSeq = 4
            ' Any other value, including "Cod", gives tag 1; for example, "Ref" builds "PCFPRO3".
            Case Else : mSeq = 1
        End Select
        sx_SetOrder(sx_TagArea("PCFPRO" & mSeq))
        ' Only end of file counts as not found; any other record the seek lands on becomes the
        ' list's start.
        sx_Seek(UCase(Trim(sChave.Text)))
        If sx_Eof() Then
            sx_Close()
            MsgBox(xLang("Não existe", "Not found", "No existe", "???"), MsgBoxStyle.Exclamation)
            ' The form stays open after a miss, so the user can retry.
            Return False
        End If
        mPointerP1 = sx_RecNo()
        ' The list redraws from this record in this index order.
        mSeqP = mSeq
        mFilterPro = ""
        sx_Close()
        Me.Dispose()
        Return True
    End Function
End Class
