Imports Apollo.ApolloAPI

''' <summary>
''' Totals of the receivables list (PCF590_Lista): reads the list's temp table T0000REC and sums VALOR,
''' PAGO and RESTA per document type (credit notes are negative there), then the balance overdue (VENC
''' before today) and not yet due.
''' </summary>
Public Class PCFTOT_Contas_a_Receber

    Private Sub PCFTOT_Contas_a_Receber_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim wTipos() As String = {"F", "C", "D"}
        Dim wNomes() As String = {"Faturas", "Notas de Crédito", "Notas de Débito", "Total"}
        Dim wCnt(3) As Integer, wVal(3) As Double, wPago(3) As Double, wResta(3) As Double
        Dim wVenc As Double, wNVenc As Double
        Dim w_file As String = mTempFolder & "T0000REC"
        If System.IO.File.Exists(w_file & ".DBF") Then
            XUSE(w_file, "SHARE")
            sx_GoTop()
            Do While sx_Eof() = 0
                Dim i As Integer = Array.IndexOf(wTipos, sx_GetString("TIPO"))
                For Each k As Integer In New Integer() {i, 3}
                    If k < 0 Then Continue For
                    wCnt(k) += 1
                    wVal(k) += sx_GetDouble("VALOR")
                    wPago(k) += sx_GetDouble("PAGO")
                    wResta(k) += sx_GetDouble("RESTA")
                Next
                ' Dates read as yyyyMMdd, so the text comparison follows date order.
                Dim wDt As String = Trim(sx_GetString("VENC"))
                If wDt <> "" And wDt < Format(Today, "yyyyMMdd") Then
                    wVenc += sx_GetDouble("RESTA")
                Else
                    wNVenc += sx_GetDouble("RESTA")
                End If
                sx_Skip(1)
            Loop
            sx_Close()
        End If
        For k As Integer = 0 To 3
            ListView1.Items.Add(New ListViewItem(New String() {wNomes(k), CStr(wCnt(k)), Format(wVal(k), "###,###,##0.00"), Format(wPago(k), "###,###,##0.00"), Format(wResta(k), "###,###,##0.00")}))
        Next
        ListView1.Items(3).Font = New Font(ListView1.Font, FontStyle.Bold)
        lVenc.Text = "Vencido: " & Format(wVenc, "###,###,##0.00") & "     Não Vencido: " & Format(wNVenc, "###,###,##0.00")
    End Sub

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
