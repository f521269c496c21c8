' Builds a statement of one account from two tables. Load reads the account's code and name from
' the supplier record at mPointerP2 and then calls xShowAccount. xShowAccount gathers the document
' lines and payment lines into one list, sorts it by date, and fills the grid with a running
' balance and footer totals. xMove steps to a neighbouring supplier record and rebuilds the
' statement. Each table is opened with XUSE and closed again inside the same call. mPointerP2,
' zForCode, zForName and mTipoConta carry the state between calls.
Imports Apollo.ApolloAPI

' Current account of a supplier (mTipoConta "F") or of a sundry account ("D"): the documents of
' PCFPAY and the payments of PCFPAG of the account in date order, with the running balance.
' The account is the PCFFOR record at mPointerP2; Anterior/Seguinte move in the mSeqP order.
Public Class PCFFOR_Conta_Corrente
    ''' <summary>
    ''' Columns are added once, on Load. xShowAccount only clears the rows, so every reload reuses
    ''' the same table.
    ''' </summary>
    Dim dataTable1 As New DataTable("Account")
    Dim zForCode As String
    Dim zForName As String

    Private Sub PCFFOR_Conta_Corrente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each c As String In New String() {"Data", "Tipo", "Documento", "Ref", "Deb", "Cred", "Saldo"}
            dataTable1.Columns.Add(c)
        Next
        ' A blank type defaults to supplier. The type is joined to the code to form the seek key
        ' in both tables, so it must be set before xShowAccount runs.
        If Trim(mTipoConta) = "" Then mTipoConta = "F"
        If mTipoConta = "D" Then Me.Text = "Conta Corrente de Diversos" Else Me.Text = "Conta Corrente de Fornecedor"
        XUSE(fPCFFOR, "SHARE")
        sx_Go(mPointerP2)
        zForCode = sx_GetString("F_SUPPLIER")
        zForName = sx_GetString("F_NAME")
        sx_Close()
        If mSmallScreen Then Me.WindowState = FormWindowState.Maximized
        xShowAccount()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub PCFFOR_Conta_Corrente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        xMove(-1)
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        xMove(1)
    End Sub

    ''' <summary>
    ''' Returns False and keeps the shown account when the skip runs past either end of the file.
    ''' Otherwise it stores the new record number, rereads the code and name, and reloads the
    ''' statement.
    ''' </summary>
    Function xMove(ByVal zStep As Integer)
        XUSE(fPCFFOR, "SHARE")
        Select Case mSeqP
            Case 1 : sx_SetOrder(sx_TagArea("PCFFOR1"))
            Case 2 : sx_SetOrder(sx_TagArea("PCFFOR2"))
            Case 3 : sx_SetOrder(sx_TagArea("PCFFOR3"))
        End Select
        sx_Go(mPointerP2)
        sx_Skip(zStep)
        ' Both ends are tested whatever the direction. The message shown depends only on the sign
        ' of zStep.
        If sx_Eof() Or sx_Bof() Then
            sx_Close()
            If zStep < 0 Then MsgBox("Inicio do Ficheiro", MsgBoxStyle.Information) Else MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Return False
        End If
        mPointerP2 = sx_RecNo()
        zForCode = sx_GetString("F_SUPPLIER")
        zForName = sx_GetString("F_NAME")
        sx_Close()
        xShowAccount()
        Return True
    End Function

    ''' <summary>
    ''' Documents (P_METHOD "C" credit the account, "D" debit it) and payments (debits) of
    ''' zForCode, sorted by date, with the running balance owed to the account.
    ''' </summary>
    Function xShowAccount()
        lblConta.Text = Trim(zForCode) & " - " & Trim(zForName)
        Dim zItems As New List(Of Object())
        XUSE(fPCFPAY, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPAY3"))
        sx_Seek(mTipoConta & zForCode)
        ' The scan stops at the first record with another type or account, or at end of file. It
        ' relies on the seek landing on the first key match.
        Do While sx_Eof() = 0 And sx_GetString("P_TYPE") = mTipoConta And sx_GetString("P_ACCOUNT") = zForCode
            Dim zValue As Double = sx_GetDouble("P_TOTAL")
            If sx_GetString("P_METHOD") = "D" Then
                zItems.Add(New Object() {xx_GetDateString("P_DATE"), "N/Crédito", sx_GetString("P_DOCUM"), sx_GetString("P_DESC"), zValue, 0.0})
            Else
                zItems.Add(New Object() {xx_GetDateString("P_DATE"), "Fatura", sx_GetString("P_DOCUM"), sx_GetString("P_DESC"), 0.0, zValue})
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        XUSE(fPCFPAG, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPAG5"))
        sx_Seek(mTipoConta & zForCode)
        Do While sx_Eof() = 0 And sx_GetString("R_TYPE") = mTipoConta And sx_GetString("R_ACCOUNT") = zForCode
            zItems.Add(New Object() {xx_GetDateString("R_ENTRY_DT"), "Pagamento", sx_GetString("R_DOCUM"), sx_GetString("R_REF"), sx_GetDouble("R_VALUE"), 0.0})
            sx_Skip(1)
        Loop
        sx_Close()
        ' Dates are compared as parsed values, not as text. Lines with the same date may come out
        ' in either order, which changes the intermediate Saldo values but not the final one.
        zItems.Sort(Function(a, b) CDate(a(0)).CompareTo(CDate(b(0))))

        dataTable1.Clear()
        Dim zDeb, zCred, zBalance As Double
        For Each zIt As Object() In zItems
            zDeb = zDeb + zIt(4)
            zCred = zCred + zIt(5)
            ' The balance is credits minus debits. For example, an invoice of 1,000.00 followed by
            ' a payment of 400.00 shows 1,000.00 and then 600.00.
            zBalance = zBalance + zIt(5) - zIt(4)
            Dim Row As DataRow = dataTable1.NewRow()
            ' A date equal to mNodate is shown blank rather than as a date.
            Row("Data") = IIf(CDate(zIt(0)) = mNodate, "", Format(CDate(zIt(0)), "dd/MM/yyyy"))
            Row("Tipo") = zIt(1)
            Row("Documento") = zIt(2)
            Row("Ref") = zIt(3)
            Row("Deb") = Format(zIt(4), "###,###,##0.00")
            Row("Cred") = Format(zIt(5), "###,###,##0.00")
            Row("Saldo") = Format(zBalance, "###,###,##0.00")
            dataTable1.Rows.Add(Row)
        Next
        Grid1.DataSource = dataTable1
        sTotDeb.Text = Format(zDeb, "##,###,##0.00")
        sTotCred.Text = Format(zCred, "##,###,##0.00")
        ' The footer balance equals the Saldo of the last row. With no lines, all three totals
        ' show 0.00.
        sSaldo.Text = Format(zBalance, "##,###,##0.00")
        Return True
    End Function
End Class
