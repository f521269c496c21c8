' Form for registering a new client. Load proposes the next client code from the last record in
' order NORVALIA1, but only when mContrib is "999999990". The first activation fills the region
' grid from the region table. Save checks the code, the name and, for Portugal, the taxpayer
' number. If the code is not already in the client table, Save appends a client record plus a
' matching record in fPCFALT, then closes the form. Escape or the return button closes the form
' without saving.
Imports VB = Microsoft.VisualBasic.Compatibility.VB6
Imports System.Data.DataTable
Imports VFPConn = VFPToolkitNET.VFPConn
Imports System.Data.SqlClient
Imports VFPToolkitNET
Imports System.Windows.forms
Imports apollo
Imports Apollo.ApolloAPI
Imports apollo.enumerados
Imports System.Drawing.Printing
Imports Microsoft.Office.Interop

Public Class NORVALIA_Novo

    Private Sub NORVALIA_Novo_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' When mContrib is "999999990", Load has already pre-filled the code, so the cursor starts
        ' on the name.
        If mContrib = "999999990" Then
            sCliNm.Focus()
        Else
            sCliCode.Focus()
        End If
        ' A Static flag survives later activations, so the region rows are added only once;
        ' without it every reactivation would append duplicate rows.
        Static bRegioes As Boolean
        If bRegioes Then Exit Sub
        bRegioes = True
        XUSE(fPCFREG, "SHARE")
        Dim Ok
        ' Posiciona na tabela de regiões
        sRegion.AllHeaderCaptions = "Cod;Região"
        ' Ok first holds the record count, which sizes the grid, and is then reset and reused as
        ' the row index.
        Ok = sx_RecCount()
        sRegion.MaxVisible = Ok
        sx_GoTop()
        Ok = 0
        ' The loop runs while sx_Eof returns 0, and each pass copies one region into the next grid
        ' row.
        Do While sx_Eof() = 0
            sRegion.AddRow()
            sRegion.ItemText(Ok, 0) = sx_GetString("R_CODE")
            sRegion.ItemText(Ok, 1) = sx_GetString("R_NAME")
            Ok = Ok + 1
            sx_Skip(1)
        Loop
        sx_Close()
    End Sub

    Private Sub NORVALIA_Novo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sCountry.Text = "PORTUGAL"
        If mContrib = "999999990" Then
            XUSE(fNORVALIA, "SHARE")
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoBottom()
            ' The code is only derived when GoBottom lands on a record; on an empty table the area
            ' is just closed.
            If sx_Eof <> -1 Then
                Dim C_Cliente
                C_Cliente = sx_GetString("C_CLIENT")
                sx_Close()
                ' Vai buscar o último registo de Cliente para somar 1 código 
                Dim zActual, zNew
                ' A "1" is prefixed so that leading zeros survive the numeric add. For example,
                ' "C00041" gives "100041", plus one gives 100042, and dropping the first digit
                ' gives "C00042".
                zActual = "1" & Trim(Mid(C_Cliente, 2, 7))
                If IsNumeric(zActual) Then
                    zNew = LTrim(Str(CInt(zActual) + 1))
                    zNew = "C" & Mid(zNew, 2, 8)
                    sCliCode.Text = zNew
                Else
                    MsgBox("Ultimo código de Cliente não é no formato Cnnnnn", MsgBoxStyle.Information)
                End If
            Else
                sx_Close()
            End If
        End If
    End Sub

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        zCliCode = Trim(sCliCode.Text)
        If Len(Trim(zCliCode)) = 0 Then
            MsgBox("Código de Cliente tem de ser entrado", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim zCliNm
        zCliNm = Trim(sCliNm.Text)
        If Len(Trim(zCliNm)) = 0 Then
            MsgBox("Nome do Cliente tem de ser entrado", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The taxpayer checks run only when the trimmed country is exactly "PORTUGAL"; other
        ' countries skip them.
        If Trim(sCountry.Text) = "PORTUGAL" Then
            ' Validações no Contribuinte
            Dim zContrib
            zContrib = Trim(sSin.Text)
            If Len(zContrib) <> 9 Then
                MsgBox("Nº de Contribuinte tem de ter 9 caracteres", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If InStr(zContrib, Space(1)) > 0 Then
                MsgBox("Nº de Contribuinte não pode conter espaços", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If Not (zContrib Like "#########") Then
                MsgBox("Nº de Contribuinte só pode conter algarismos", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            Dim c1, c2, c3, c4, c5, c6, c7, c8, c9
            Dim zDigit, val8
            ' Each character is read with Val; non-digit characters are refused by the test above.
            c1 = Val(Mid(zContrib, 1, 1)) : c2 = Val(Mid(zContrib, 2, 1)) : c3 = Val(Mid(zContrib, 3, 1))
            c4 = Val(Mid(zContrib, 4, 1)) : c5 = Val(Mid(zContrib, 5, 1)) : c6 = Val(Mid(zContrib, 6, 1))
            c7 = Val(Mid(zContrib, 7, 1)) : c8 = Val(Mid(zContrib, 8, 1)) : c9 = Val(Mid(zContrib, 9, 1))
            ' The first eight digits are weighted 9 down to 2. For 123456789 the sum is 156.
            zDigit = c1 * 9 + c2 * 8 + c3 * 7 + c4 * 6 + c5 * 5 _
                   + c6 * 4 + c7 * 3 + c8 * 2
            ' The remainder is found by subtracting 11 times the integer quotient. For 156 that is
            ' 156 - 154 = 2.
            val8 = Int(zDigit / 11)
            val8 = zDigit - val8 * 11
            ' A remainder of 0 or 1 requires a ninth digit of 0; otherwise the ninth digit must
            ' equal 11 minus the remainder. For 123456789 that is 11 - 2 = 9, so it passes.
            If val8 = 0 Or val8 = 1 Then
                If c9 <> 0 Then
                    MsgBox("Nº de Contribuinte inválido", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
            Else
                If c9 <> 11 - val8 Then
                    MsgBox("Nº de Contribuinte inválido", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
            End If
        End If

        XUSE(fNORVALIA, "RW") ' Abre para escrita
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(sCliCode.Text)
        ' Seek on order NORVALIA1 finds an existing code; only a code not found is appended, so
        ' duplicates are refused.
        If sx_Eof <> 0 Then ' Cliente não existe
            sx_AppendBlank()
            ' The appended record is locked before its fields are written and committed.
            sx_Rlock(sx_RecNo)
            sx_PutString("C_CLIENT", sCliCode.Text)
            sx_PutString("C_NAME", zCliNm)
            sx_PutString("C_CONTACT", sContact.Text)
            sx_PutString("C_SIN", sSin.Text)
            sx_PutString("C_ADDR_1", sAddr1.Text)
            sx_PutString("C_ADDR_2", sAddr2.Text)
            sx_PutString("C_CITY", sCity.Text)
            sx_PutString("C_POSTAL", sPostal.Text)
            sx_PutString("C_PTL_NM", sPtlNm.Text)
            sx_PutString("C_COUNTRY", sCountry.Text)
            ' In this table, mobile, email and fax are stored in the C_PHONE2 to C_PHONE4 fields,
            ' while fPCFALT below uses named fields for them.
            sx_PutString("C_PHONE1", sPhone.Text)
            sx_PutString("C_PHONE2", sMobile.Text)
            sx_PutString("C_PHONE3", sEmail.Text)
            sx_PutString("C_PHONE4", sFax.Text)
            sx_PutDateString("C_DATE_ADD", Today)
            sx_PutString("C_STATUS", "A")
            sx_PutDateString("C_ADDED", Today.ToShortDateString)
            sx_PutString("C_REGION", sRegion.EditText)
            sx_Commit()
            sx_Close()

            ' The second table receives a default location "00" for the new client, holding the
            ' same contact and address data.
            XUSE(fPCFALT, "RW")
            sx_AppendBlank()
            sx_PutString("A_CLIENT", sCliCode.Text)
            sx_PutString("A_LOCAL", "00")
            sx_PutString("A_NAME", sCliNm.Text)
            sx_PutString("A_LOC_NM", "LOCAL 00")
            sx_PutString("A_CONTACT", sContact.Text)
            sx_PutString("A_CONTRIB", sSin.Text)
            sx_PutString("A_ADDR_1", sAddr1.Text)
            sx_PutString("A_ADDR_2", sAddr2.Text)
            sx_PutString("A_CITY", sCity.Text)
            sx_PutString("A_POSTAL", sPostal.Text)
            sx_PutString("A_PTL_NM", sPtlNm.Text)
            sx_PutString("A_COUNTRY", sCountry.Text)
            sx_PutString("A_PHONE", sPhone.Text)
            sx_PutString("A_MOBILE", sMobile.Text)
            sx_PutString("A_FAX", sFax.Text)
            sx_PutString("A_EMAIL", sEmail.Text)
            sx_Commit()
            sx_Close()

            MsgBox("Cliente adicionado ao ficheiro", MsgBoxStyle.Information)
            ' The form closes only after a successful add; when the client already exists it stays
            ' open so the code can be changed.
            Me.Dispose()
        Else
            sx_Close()
            MsgBox("Cliente já existe", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub NORVALIA_Novo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape discards any input and closes the form.
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub

End Class
