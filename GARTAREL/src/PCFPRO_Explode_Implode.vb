Imports Apollo.ApolloAPI

Public Class PCFPRO_Explode_Implode
    ''' <summary>
    ''' Holds the grid rows. The columns are added once in the Load handler, and xShowTrans clears
    ''' and refills the table on every call, so the grid always shows only the current product.
    ''' </summary>
    Dim dataTable1 As New DataTable("Componentes")

    ''' <summary>
    ''' Reads the product code and name from the record saved in mPointerP2. It then sets the panel
    ''' header for the mode in mFunction and fills the grid through xShowTrans.
    ''' </summary>
    Private Sub PCFPRO_Explode_Implode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dataTable1.Columns.Add("Produto")
        dataTable1.Columns.Add("Nome")
        dataTable1.Columns.Add("Quant")
        dataTable1.Columns.Add("Venda")

        xUse(fPCFPRO, "SHARE")
        Call sx_Go(mPointerP2)
        mProduct = Apollo.ApolloAPI.sx_GetString("P_PRODUCT")
        mProdName = Apollo.ApolloAPI.sx_GetString("P_NAME")
        ' The product table is closed before xShowTrans runs, because xShowTrans opens its own
        ' work areas and ends with sx_CloseAll.
        Call sx_Close()

        If mFunction = "Implode" Then
            NicePanel1.HeaderText = "Estruturas em que o produto " & Trim(mProduct) & " é usado"
        Else
            NicePanel1.HeaderText = "Componentes da Estrutura ou Actividade " & Trim(mProduct)
        End If

        Call xShowTrans(mFunction)
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Dispose()
    End Sub

    Private Sub btnFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFicha.Click
        ' Closes this form once the record card, opened modally, closes (Mono).
        Dim dlg As New PCFPRO_Ficha_Produto
        dlg.ShowDialog()
        Dispose()
    End Sub

    ''' <summary>
    ''' Moves to the previous product. The order used is the index chosen by mSeqP: 1, 2 and 3 map
    ''' to tags PCFPRO1 to PCFPRO3, and any other value leaves the order as it is. mProduct,
    ''' mProdName and mPointerP2 change only when the step lands on a record.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        Call xUse(fPCFPRO, "SHARE")

        Select Case mSeqP
            Case 1
                Call sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                Call sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                Call sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select

        Call sx_Go(mPointerP2)
        Call sx_Skip(-1)

        If sx_Bof() Then
            ' At the beginning of the file the table is closed before the message, and the current
            ' product and grid stay unchanged.
            Call sx_Close()

            MsgBox(xLang("Início do Ficheiro", "Beginning of File", "Inicio del Fichero", "???"), MsgBoxStyle.Information)

            Exit Sub
        Else
            mProduct = Apollo.ApolloAPI.sx_GetString("P_PRODUCT")
            mProdName = Apollo.ApolloAPI.sx_GetString("P_NAME")
            mPointerP2 = sx_RecNo()
        End If

        Call sx_Close()

        If mFunction = "Implode" Then
            NicePanel1.HeaderText = "Estruturas em que o produto " & Trim(mProduct) & " é usado"
        Else
            NicePanel1.HeaderText = "Componentes da Estrutura/ASctividade " & Trim(mProduct)
        End If

        Call xShowTrans(mFunction)
    End Sub

    ''' <summary>
    ''' Fills dataTable1 in one of two modes. "Implode" lists the structures that use mProduct. Any
    ''' other value lists the components of mProduct and totals their cost in mTotVenda and sTotal.
    ''' </summary>
    Public Function xShowTrans(ByVal mfunction)
        Cursor.Current = Cursors.WaitCursor

        dataTable1.Clear()

        If mfunction = "Implode" Then
            sTotal.Visible = False

            Dim mCount, x1, x2
            Dim mEstrut, s3
            Dim dRow As DataRow

            mCount = 0

            ' x1 is the structure-line area and x2 is the product area. sx_Select decides which
            ' one every following read, seek and skip acts on, so each switch below matters.
            x1 = xUse(fPCFEDI, "SHARE")
            Call sx_SetOrder(sx_TagArea("PCFEDI4"))
            x2 = xUse(fPCFPRO, "SHARE")
            Call sx_SetOrder(sx_TagArea("PCFPRO1"))

            Call sx_Select(x1)
            Call sx_Seek(mProduct)
            ' The seek on tag PCFEDI4 lands on the first line whose I_PROD1 equals mProduct. The
            ' loop runs until that key changes or the file ends.
            Do While Apollo.ApolloAPI.sx_GetString("I_PROD1") = mProduct And Not sx_Eof()
                mEstrut = Apollo.ApolloAPI.sx_GetString("I_ESTRUCT")

                Call sx_Select(x2)
                Call sx_Seek(mEstrut)
                ' Structures with no matching product record are skipped and not counted, so
                ' mCount holds only the rows actually listed.
                If Not sx_Eof() Then
                    mCount = mCount + 1

                    s3 = sx_GetDouble("P_VEN6E")

                    dRow = dataTable1.NewRow
                    dRow.Item("Produto") = Apollo.ApolloAPI.sx_GetString("P_PRODUCT")
                    dRow.Item("Nome") = Apollo.ApolloAPI.sx_GetString("P_NAME")
                    ' In this mode the quantity column always shows 1, and the price is the
                    ' structure's P_VEN6E.
                    dRow.Item("Quant") = Format(1, "#,###,##0.000")
                    dRow.Item("Venda") = Format(s3, "###,###,##0.00000")
                    dataTable1.Rows.Add(dRow)
                End If

                ' Area x1 must be reselected before skipping; otherwise the skip would move the
                ' product area and the loop would never advance.
                Call sx_Select(x1)
                Call sx_Skip(1)
            Loop

            Call sx_CloseAll()

            ' When nothing matched, only a message is shown and the grid is not rebound. The table
            ' was already cleared above.
            If mCount = 0 Then
                MsgBox("Este produto não pertence a nenhuma Actividade", MsgBoxStyle.Exclamation)
                Exit Function
            Else
                UltraGrid1.DataSource = dataTable1

                Cursor.Current = Cursors.Default
            End If
        Else
            sTotal.Visible = True

            Dim mCount, mQuant, x1, x2
            Dim mProd

            Dim mName

            Dim mZero

            Dim dRow As DataRow

            mCount = 0
            ' mTotVenda is not declared in this method and is reset on each call, so it holds only
            ' this product's total.
            mTotVenda = 0
            mZero = False

            x1 = xUse(fPCFEDI, "SHARE")
            Call sx_SetOrder(sx_TagArea("PCFEDI1"))
            x2 = xUse(fPCFPRO, "SHARE")
            Call sx_SetOrder(sx_TagArea("PCFPRO1"))

            Call sx_Select(x1)
            ' Tag PCFEDI1 is keyed on the structure code, so the seek and loop cover every line
            ' whose I_ESTRUCT equals mProduct.
            Call sx_Seek(mProduct)
            Do While Apollo.ApolloAPI.sx_GetString("I_ESTRUCT") = mProduct And Not sx_Eof()
                mCount = mCount + 1
                ' The line cost is quantity times unit value. For example, I_QUANT 2.5 with I_UNIT
                ' 4 gives 10, which is added to the total and shown in the Venda column.
                mQuant = (sx_GetDouble("I_QUANT") * sx_GetDouble("I_UNIT"))

                ' A single zero-cost line is enough to turn the total red below.
                If mQuant = 0 Then
                    mZero = True
                End If

                mTotVenda = mTotVenda + mQuant
                mProd = Apollo.ApolloAPI.sx_GetString("I_PROD1")

                Call sx_Select(x2)
                Call sx_Seek(mProd)
                ' A component missing from the product file is still listed and counted, with "?"
                ' as its name.
                If Not sx_Eof() Then
                    mName = Apollo.ApolloAPI.sx_GetString("P_NAME")
                Else
                    mName = "?"
                End If

                ' Area x1 is reselected before reading I_PROD1 and I_QUANT for the row and before
                ' the skip, because the name lookup moved the selection to x2.
                Call sx_Select(x1)

                dRow = dataTable1.NewRow
                dRow.Item("Produto") = Apollo.ApolloAPI.sx_GetString("I_PROD1")
                dRow.Item("Nome") = mName
                dRow.Item("Quant") = Format(Apollo.ApolloAPI.sx_GetDouble("I_QUANT"), "#,###,##0.000")
                dRow.Item("Venda") = Format(mQuant, "###,###,##0.00000")
                dataTable1.Rows.Add(dRow)

                Call sx_Skip(1)
            Loop

            Call sx_CloseAll()

            ' Yellow means every line had a non-zero cost; red means at least one line cost zero.
            If mZero = False Then
                sTotal.Appearance.BackColor = Color.Yellow
                sTotal.Appearance.BackColor2 = Color.WhiteSmoke
            Else
                sTotal.Appearance.BackColor = Color.Red
                sTotal.Appearance.BackColor2 = Color.WhiteSmoke
            End If

            ' The total is written even when no components exist; in that case it shows zero.
            sTotal.Text = Format(mTotVenda, "#,###,##0.00000")

            If mCount = 0 Then
                MsgBox("Não existem componentes para este Produto", MsgBoxStyle.Exclamation)
                Exit Function
            Else
                UltraGrid1.DataSource = dataTable1

                Cursor.Current = Cursors.Default
            End If
        End If
    End Function

    ''' <summary>
    ''' Works like btnPrev but steps forward one record. At the end of the file it shows a message
    ''' and leaves the current product unchanged.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Call xUse(fPCFPRO, "SHARE")

        Select Case mSeqP
            Case 1
                Call sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                Call sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                Call sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select

        Call sx_Go(mPointerP2)
        Call sx_Skip(1)

        If sx_Eof() Then
            Call sx_Close()
            MsgBox(xLang("Fim do Ficheiro", "End of File", "Fin del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        Else
            mProduct = Apollo.ApolloAPI.sx_GetString("P_PRODUCT")
            mProdName = Apollo.ApolloAPI.sx_GetString("P_NAME")
            mPointerP2 = sx_RecNo()
        End If

        Call sx_Close()

        If mFunction = "Implode" Then
            NicePanel1.HeaderText = "Estruturas em que o produto " & Trim(mProduct) & " é usado"
        Else
            NicePanel1.HeaderText = "Componentes da Estrutura/ASctividade " & Trim(mProduct)
        End If

        Call xShowTrans(mFunction)
    End Sub
End Class
