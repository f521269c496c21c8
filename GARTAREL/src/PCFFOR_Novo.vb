' Form for adding a new supplier to the PCFFOR table. When mContrib equals the fixed value, Load
' proposes the next supplier code from the last code in index PCFFOR1, and Activated puts focus on
' the name field instead of the code field. Save checks that a code and a name were entered, then
' seeks the code and appends the record only if the code is not found.
Imports Apollo.ApolloAPI
Public Class PCFFOR_Novo

    Private Sub PCFFOR_Novo_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If mContrib = "509991777" Then
            sFornNm.Focus()
        Else
            sFornCode.Focus()
        End If
    End Sub

    Private Sub PCFFOR_Novo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim xVar, Aux1, Aux2, Aux3
        sCountry.Text = "PORTUGAL"
        If mContrib = "509991777" Then
            xVar = XUSE(fPCFFOR, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFOR1"))
            sx_GoBottom()
            ' Eof right after GoBottom means the table is empty, so no code is proposed.
            If sx_Eof() = True Then
                sx_Close()
            Else
                Aux1 = sx_GetString("F_SUPPLIER")
                sx_Close()
                'Verify last supplier code and autoincrement it
                Aux2 = "1" & Trim(Mid(Aux1, 2, 7))
                If IsNumeric(Aux2) Then
                    Aux3 = LTrim(Str(CInt(Aux2) + 1))
                    Aux2 = "F" & Mid(Aux3, 2, 8)
                    sFornCode.Text = Aux2
                Else
                    MsgBox("Ultimo código de Fornecedor não é no formato Fnnnnn", vbInformation)
                End If
            End If
        End If

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        zFornCode = Trim(sFornCode.Text)
        If Len(Trim(zFornCode)) = 0 Then
            MsgBox("Código de Fornecedor tem de ser entrado", vbExclamation)
            Exit Sub
        End If
        Dim zFornNm = Trim(sFornNm.Text)
        If Len(Trim(zFornNm)) = 0 Then
            MsgBox("Nome do Fornecedor tem de ser entrado", vbExclamation)
            Exit Sub
        End If
        ' The table is opened read-write here, unlike the shared open in Load.
        Dim xVar = XUSE(fPCFFOR, "RW")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Seek(zFornCode)
        ' Eof after Seek means the code was not found, so a new record is added.
        If sx_Eof() Then
            sx_AppendBlank()
            ' The new blank record is locked before its fields are written.
            sx_Rlock(sx_RecNo)
            sx_PutString("F_SUPPLIER", zFornCode)
            sx_PutString("F_NAME", zFornNm)
            sx_PutString("F_CONTACT", sContact.Text)
            sx_PutString("F_SIN", sSin.Text)
            sx_PutString("F_ADDR_1", sAddr1.Text)
            sx_PutString("F_ADDR_2", sAddr2.Text)
            sx_PutString("F_CITY", sCity.Text)
            sx_PutString("F_POSTAL", sPostal.Text)
            sx_PutString("F_PTL_NM", sPtlNm.Text)
            sx_PutString("F_COUNTRY", sCountry.Text)
            sx_PutString("F_PHONE1", sPhone.Text)
            sx_PutString("F_PHONE2", sFax.Text) 'Phone / Fax
            sx_PutString("F_PHONE3", sEmail.Text)
            sx_PutDateString("F_DATE_ADD", Today)
            sx_PutString("F_STATUS", "A")
            sx_PutDateString("F_ADDED", Today.ToShortDateString)
            ' The record is committed before the table is closed and the form is disposed.
            sx_Commit()
            sx_Close()
            MsgBox("Fornecedor adicionado ao ficheiro", vbInformation)
            Me.Dispose()
        Else
            ' When the code already exists, the form stays open so the code can be changed.
            sx_Close()
            MsgBox("Fornecedor já existe", vbExclamation)
        End If
    End Sub

    Private Sub PCFFOR_Novo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then 'Escape
            Me.Dispose()
        End If
    End Sub
 
End Class
