' Lists one product's open client and supplier order lines in a grid and lets the user step to the
' previous or next product. Load reads the product's code and name at mPointerP2. It then calls
' xLoadEncProd, which clears the table and runs xLoadLines twice, once per order-lines table,
' showing each returned total. xMove moves mPointerP2 within the order that mSeqP selects and
' reloads the grid, so that pointer is the state both paths share.
Imports Apollo.ApolloAPI

' Pending orders of the product at mPointerP2: client order lines (PCFICL, status "A") still to
' deliver and supplier order lines (PCFEIT, status "A") still to receive, with their totals.
Public Class PCFPRO_Encomendas
    Dim dataTable1 As New DataTable("EncProduto")
    Dim mProduct As String
    Dim mProdName As String

    Private Sub PCFPRO_Encomendas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each c As String In New String() {"Tipo", "Encomenda", "Conta", "Nome", "Data", "Prevista", "Quant", "Entregue", "Falta"}
            dataTable1.Columns.Add(c)
        Next
        ' The code and name are read first because xLoadLines seeks on mProduct.
        XUSE(fPCFPRO, "SHARE")
        sx_Go(mPointerP2)
        mProduct = sx_GetString("P_PRODUCT")
        mProdName = sx_GetString("P_NAME")
        sx_Close()
        If mSmallScreen = True Then Me.WindowState = FormWindowState.Maximized
        xLoadEncProd()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub PCFPRO_Encomendas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        xMove(-1)
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        xMove(1)
    End Sub

    Function xMove(ByVal zStep As Integer)
        XUSE(fPCFPRO, "SHARE")
        ' An mSeqP outside 1 to 3 keeps whatever order the table already has.
        Select Case mSeqP
            Case 1 : sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2 : sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3 : sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select
        sx_Go(mPointerP2)
        sx_Skip(zStep)
        ' At either end the table is closed and mPointerP2 is kept, so the grid stays on the
        ' current product.
        If sx_Eof() Or sx_Bof() Then
            sx_Close()
            If zStep < 0 Then
                MsgBox(xLang("Inicio do Ficheiro", "Beginning of File", "Inicio del Fichero", "???"), MsgBoxStyle.Information)
            Else
                MsgBox(xLang("Fim do Ficheiro", "End of File", "Fin del Fichero", "???"), MsgBoxStyle.Information)
            End If
            Return False
        End If
        mPointerP2 = sx_RecNo()
        mProduct = sx_GetString("P_PRODUCT")
        mProdName = sx_GetString("P_NAME")
        sx_Close()
        xLoadEncProd()
        Return True
    End Function

    Function xLoadEncProd()
        lblProduct.Text = Trim(mProduct) & " - " & Trim(mProdName)
        ' Clear drops only the rows and keeps the columns, so reloading doesn't add them again.
        dataTable1.Clear()
        Dim zTotCli As Double = xLoadLines(fPCFICL, "PCFICL8", "I_CLIENT", fNORVALIA, "NORVALIA1", "C_NAME", "Cliente")
        Dim zTotFor As Double = xLoadLines(fPCFEIT, "PCFEIT8", "I_SUPPLIER", fPCFFOR, "PCFFOR1", "F_NAME", "Fornecedor")
        Grid1.DataSource = dataTable1
        sTotCli.Text = Format(zTotCli, "###,###,##0")
        sTotFor.Text = Format(zTotFor, "###,###,##0")
        Return True
    End Function

    ''' <summary>
    ''' Adds the open lines of mProduct from one order-lines table and returns the quantity still
    ''' missing on them; the account name comes from the clients or suppliers table.
    ''' </summary>
    Function xLoadLines(ByVal zFile As Object, ByVal zTag As String, ByVal zAcctField As String, ByVal zNameFile As Object, ByVal zNameTag As String, ByVal zNameField As String, ByVal zTipo As String) As Double
        Dim zTot As Double = 0
        ' The names table is opened first and its area kept, so each line can switch to it for the
        ' name lookup and then back.
        Dim zAreaNome = XUSE(zNameFile, "SHARE")
        sx_SetOrder(sx_TagArea(zNameTag))
        Dim zArea = XUSE(zFile, "SHARE")
        sx_SetOrder(sx_TagArea(zTag))
        ' The key is status "A" followed by the product code. The loop stops at the first line
        ' whose status or product differs.
        sx_Seek("A" & mProduct)
        Do While sx_Eof() = 0 And sx_GetString("I_STATUS") = "A" And sx_GetString("I_PRODUCT") = mProduct
            Dim zQuant As Double = sx_GetDouble("I_QUANT")
            Dim zEntregue As Double = sx_GetDouble("I_ENTREGUE")
            Dim zConta As String = sx_GetString(zAcctField)
            Dim Row As DataRow = dataTable1.NewRow()
            Row("Tipo") = zTipo
            Row("Encomenda") = sx_GetString("I_NUMBER")
            Row("Conta") = zConta
            Row("Data") = xDate("I_DATE")
            Row("Prevista") = xDate("I_PREVISTA")
            Row("Quant") = Format(zQuant, "###,###,##0")
            Row("Entregue") = Format(zEntregue, "###,###,##0")
            Row("Falta") = Format(zQuant - zEntregue, "###,###,##0")
            ' For example, quantity 1000 with 400 delivered gives 600, both in the row and in the
            ' total. Over-delivery gives a negative amount that lowers the total.
            zTot = zTot + zQuant - zEntregue
            sx_Select(zAreaNome)
            sx_Seek(zConta)
            ' An account with no name record leaves Nome blank, and the row is still added.
            If sx_Eof() = 0 Then Row("Nome") = sx_GetString(zNameField)
            sx_Select(zArea)
            dataTable1.Rows.Add(Row)
            sx_Skip(1)
        Loop
        ' This closes the order-lines area, which is the selected one. The names area is closed
        ' after it.
        sx_Close()
        sx_Select(zAreaNome)
        sx_Close()
        Return zTot
    End Function

    Function xDate(ByVal zField As String) As String
        Dim d As Date = xx_GetDateString(zField)
        ' A date equal to mNodate is shown as an empty cell.
        If d = mNodate Then Return ""
        Return Format(d, "dd/MM/yyyy")
    End Function
End Class
