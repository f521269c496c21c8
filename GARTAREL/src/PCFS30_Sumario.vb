' Builds a read-only monthly summary grid when the form loads. The bank table is read first for
' the header, the opening balance and the start date. The cash book is then scanned from the first
' record for the bank, and amounts are grouped by month. Finally the months are walked in order to
' build a running balance for each row and for the totals. Each table is opened and closed inside
' the load handler.
Imports Apollo.ApolloAPI

' Summary of the bank account mBank: opening balance at B_BAL_DT and, month by month, the
' movements of PCFCBA since then (types DPLZ in, CM$TSJ out) with the balance at each month's end.
Public Class PCFS30_Sumario
    Dim dataTable1 As New DataTable("Sumario")

    Private Sub PCFS30_Sumario_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each c As String In New String() {"Mês", "Créditos", "Débitos", "Saldo"}
            dataTable1.Columns.Add(c)
        Next
        ' This start date stays in effect when the bank record holds mNodate, so every movement
        ' from it on is counted.
        Dim zBalDt As Date = #1/1/2003#
        Dim zBalance As Double
        XUSE(fPCFBAN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFBAN1"))
        sx_Seek(Trim(mBank))
        If sx_Eof() Then
            sx_Close()
            MsgBox("Banco " & mBank & " não existe", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        lblBank.Text = Trim(sx_GetString("B_CODE")) & " - " & Trim(sx_GetString("B_NAME")) & "  " & Trim(sx_GetString("B_ACCOUNT"))
        If xx_GetDateString("B_BAL_DT") <> mNodate Then zBalDt = xx_GetDateString("B_BAL_DT")
        zBalance = sx_GetDouble("B_BAL_INIT")
        sx_Close()
        sSaldoIni.Text = Format(zBalance, "###,###,##0.00") & "  (" & Format(zBalDt, "dd/MM/yyyy") & ")"

        Dim zMonths As New SortedDictionary(Of String, Double())
        XUSE(fPCFCBA, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCBA1"))
        sx_Seek(Trim(mBank))
        ' The scan reads the run of records from the seek position and stops at the first one for
        ' another bank, so it relies on PCFCBA1 grouping entries by bank.
        Do While sx_Eof() = 0 And Trim(sx_GetString("C_BANK")) = Trim(mBank)
            Dim zDate As Date = xx_GetDateString("C_ENTRY_DT")
            If zDate >= zBalDt Then
                ' The yyyy/MM key sorts as text in date order, e.g. 2024/02 before 2024/11, which
                ' the running balance below depends on.
                Dim zKey As String = Format(zDate, "yyyy/MM")
                ' A month is created for any dated entry, so a month whose types match neither
                ' list still shows a row of zeros.
                If Not zMonths.ContainsKey(zKey) Then zMonths(zKey) = New Double() {0, 0}
                If InStr("DPLZ", sx_GetString("C_TYPE")) > 0 Then
                    zMonths(zKey)(0) += sx_GetDouble("C_AMOUNT")
                ElseIf InStr("CM$TSJ", sx_GetString("C_TYPE")) > 0 Then
                    zMonths(zKey)(1) += sx_GetDouble("C_AMOUNT")
                End If
            End If
            sx_Skip(1)
        Loop
        sx_Close()

        Dim zCred, zDeb As Double
        For Each kv As KeyValuePair(Of String, Double()) In zMonths
            ' E.g. an opening balance of 1000 with credits of 200 and debits of 50 gives 1150,
            ' which carries into the next month.
            zBalance = zBalance + kv.Value(0) - kv.Value(1)
            zCred += kv.Value(0)
            zDeb += kv.Value(1)
            Dim r As DataRow = dataTable1.NewRow()
            r("Mês") = kv.Key
            r("Créditos") = Format(kv.Value(0), "###,###,##0.00")
            r("Débitos") = Format(kv.Value(1), "###,###,##0.00")
            r("Saldo") = Format(zBalance, "###,###,##0.00")
            dataTable1.Rows.Add(r)
        Next
        Grid1.DataSource = dataTable1
        sTotCred.Text = Format(zCred, "###,###,##0.00")
        sTotDeb.Text = Format(zDeb, "###,###,##0.00")
        sSaldo.Text = Format(zBalance, "###,###,##0.00")
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub PCFS30_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub
End Class
