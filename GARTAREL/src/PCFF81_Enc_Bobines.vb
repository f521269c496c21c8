' Lists open coil order lines on load: order PCFEIT6 is set, the seek on "A" positions the cursor,
' and the loop reads forward, keeping only lines whose packing begins with B. Each kept line
' becomes a row of formatted text and adds its outstanding quantity to a running total. The table
' is closed before the grid is bound and the total label is set.
Imports Apollo.ApolloAPI

' Supplier orders in coils: the open supplier order lines (PCFEIT, status "A") whose packing
' (I_EMBALA) is a coil ("B..."), by supplier and order, with what is still to receive.
Public Class PCFF81_Enc_Bobines
    Dim dataTable1 As New DataTable("EncBobines")

    Private Sub PCFF81_Enc_Bobines_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each c As String In New String() {"Encomenda", "Fornecedor", "Produto", "Nome", "Embala", "Data", "Prevista", "Quant", "Entregue", "Falta"}
            dataTable1.Columns.Add(c)
        Next
        Dim zTot As Double = 0
        XUSE(fPCFEIT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEIT6"))
        sx_Seek("A")
        ' The loop stops at the first record whose status is not A, so it relies on A records
        ' being contiguous in this order.
        Do While sx_Eof() = 0 And sx_GetString("I_STATUS") = "A"
            If Mid(sx_GetString("I_EMBALA"), 1, 1) = "B" Then
                Dim zQuant As Double = sx_GetDouble("I_QUANT")
                Dim zEntregue As Double = sx_GetDouble("I_ENTREGUE")
                Dim r As DataRow = dataTable1.NewRow()
                r("Encomenda") = sx_GetString("I_NUMBER")
                r("Fornecedor") = sx_GetString("I_SUPPLIER")
                r("Produto") = sx_GetString("I_PRODUCT")
                r("Nome") = sx_GetString("I_DESC_1")
                r("Embala") = sx_GetString("I_EMBALA")
                r("Data") = xDate("I_DATE")
                r("Prevista") = xDate("I_PREVISTA")
                r("Quant") = Format(zQuant, "###,###,##0")
                r("Entregue") = Format(zEntregue, "###,###,##0")
                r("Falta") = Format(zQuant - zEntregue, "###,###,##0")
                ' Example: a quantity of 1000 with 400 delivered adds 600, and a line delivered
                ' beyond its quantity lowers the total.
                zTot = zTot + zQuant - zEntregue
                dataTable1.Rows.Add(r)
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        Grid1.DataSource = dataTable1
        sTotal.Text = Format(zTot, "###,###,##0")
    End Sub

    Function xDate(ByVal zField As String) As String
        Dim d As Date = xx_GetDateString(zField)
        ' A date equal to mNodate shows as an empty cell rather than a formatted date.
        If d = mNodate Then Return ""
        Return Format(d, "dd/MM/yyyy")
    End Function

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub PCFF81_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub
End Class
