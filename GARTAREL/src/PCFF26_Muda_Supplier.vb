' Moves an order to a different supplier. On load it shows the order header at record pointer
' mPointer1 and fills the supplier combo from the supplier file, keeping the codes in mCodes. On
' OK the chosen code is checked and looked up for name, contact and e-mail. These values are
' written into the locked header, and the code is then stamped on each line whose I_NUMBER equals
' mNumber.
Imports Apollo.ApolloAPI

Public Class PCFF26_Muda_Supplier
    Dim mForNm As String
    ''' <summary>
    ''' Trimmed supplier codes in the same order as the combo items, so SelectedIndex gives the code
    ''' without parsing the "code name" text.
    ''' </summary>
    Dim mCodes As New System.Collections.Generic.List(Of String)

    Private Sub PCFF26_Muda_Supplier_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        XUSE(fPCFENC, "SHARE")
        sx_Go(mPointer1)
        sEncNum.Text = sx_GetString("E_NUMBER")
        ' OK uses mNumber later to find the order's lines.
        mNumber = sx_GetString("E_NUMBER")
        sForn.Text = sx_GetString("E_SUPPLIER")
        sForNm.Text = sx_GetString("E_NAME")
        sDate.Text = xx_GetDateString("E_DATE")
        sVal.Text = sx_GetDouble("E_TOTAL")
        sIva.Text = sx_GetDouble("E_IVA")
        ' The shown total adds VAT to the net value, e.g. E_TOTAL 100 and E_IVA 23 show 123.
        sTot.Text = sx_GetDouble("E_TOTAL") + sx_GetDouble("E_IVA")
        sx_Close()

        sForCode.Items.Clear()
        mCodes.Clear()
        XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_GoTop()
        While sx_Eof() = 0
            sForCode.Items.Add(sx_GetString("F_SUPPLIER") & " " & sx_GetString("F_NAME"))
            mCodes.Add(Trim(sx_GetString("F_SUPPLIER")))
            sx_Skip(1)
        End While
        sx_Close()
        sForCode.Focus()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Trim(sForCode.Text) = "" Then
            MsgBox("Novo código de Fornecedor tem de ser entrado", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim mCode As String = Trim(sForCode.Text)
        ' A picked list item wins over the text; a typed code is used as the trimmed text.
        Dim mIdx As Integer = sForCode.SelectedIndex
        If mIdx >= 0 Then mCode = mCodes(mIdx)
        If mCode = Trim(sForn.Text) Then
            MsgBox("Código de Fornecedor igual ao original", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Seek(mCode)
        Dim mContact, mEmail
        If sx_Eof() = 0 Then
            mForNm = sx_GetString("F_NAME")
            mContact = sx_GetString("F_CONTACT")
            ' The supplier's F_PHONE3 value is what gets stored as the order's E_EMAIL.
            mEmail = sx_GetString("F_PHONE3")
        Else
            sx_Close()
            MsgBox("Fornecedor não encontrado", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        sx_Close()

        XUSE(fPCFENC, "RW")
        sx_Go(mPointer1)
        ' Writing needs the record lock; if the lock fails, nothing has been changed yet.
        If sx_Rlock(sx_RecNo) = 0 Then
            sx_Close()
            MsgBox("Encomenda em uso por outro utilizador", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        sx_PutString("E_SUPPLIER", mCode)
        sx_PutString("E_NAME", mForNm)
        sx_PutString("E_CONTACT", mContact)
        sx_PutString("E_EMAIL", mEmail)
        sx_Commit()
        sx_Close()

        ' The order lines are updated after the header.
        XUSE(fPCFEIT, "RW")
        sx_SetOrder(sx_TagArea("PCFEIT5"))
        sx_Seek(mNumber)
        ' The loop starts at the first line found by the seek under tag PCFEIT5 and stops at end
        ' of file or at a line with another order number.
        While sx_Eof() = 0 And sx_GetString("I_NUMBER") = mNumber
            sx_PutString("I_SUPPLIER", mCode)
            sx_Skip(1)
        End While
        sx_Close()

        MsgBox("Encomenda transferida!", MsgBoxStyle.Information, mSystemName)

        Me.Dispose()

    End Sub


End Class
