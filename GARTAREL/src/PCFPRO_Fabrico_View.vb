' Shows one composite product structure: a header read from the PCFTRS table and its item lines
' read from PCFTRI. mTransformId carries the current structure key from the load and navigation
' handlers into Show_Data. Each reader opens its table, reads, and closes it before the next one
' opens. Show_Data fills the grid with the input ("I") lines and totals their cost, and the output
' ("O") line divides that total by its own quantity.
Imports Apollo.ApolloAPI
Imports GARTAREL.DranoVikX

Public Class PCFPRO_Fabrico_View

    Private Sub PCFPRO_Fabrico_View_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        NicePanel2.HeaderText = "Estrutura de Produto Composto"

        NumRows = 19
        Grid1.Rows.Count = 1
        Grid1.Rows.MinSize = 21
        Grid1.AllowEditing = False
        Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Horizontal
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False

        '---> Afectação do Leitor FoxPro
        XUSE(fPCFTRS, "SHARE")


        ' Positions PCFTRS on the record held in mPointerG1, which is set outside this form.
        sx_Go((mPointerG1))

        sEstrutura.Text = sx_GetString("T_IDENT")
        sNomeEstrutura.Text = sx_GetString("T_DESCR")
        sDateEstrutura.Text = xx_GetDateString("T_DATE")

        ' The header table is closed here so that Show_Data can open PCFTRI after it.
        sx_Close()

        ' mTransformId is the key that Show_Data seeks and that Prev and Next seek from, so it
        ' must be set before either runs.
        mTransformId = Trim(sEstrutura.Text)

        If mSmallScreen Then
            WindowState = FormWindowState.Maximized
        End If

        Show_Data()
        Grid1.Focus()

    End Sub

    ' ****************************************************************
    '       A p r e s e n t a r   o s   D a d o s   a o   U s e r 
    ' ****************************************************************
    Private Function Show_Data()
        Dim TVAL As Object

        Dim mCost, mQuant As Object

        ' Resetting to one row keeps the fixed header row and drops the lines of the previous
        ' structure.
        Grid1.Rows.Count = 1
        TVAL = 0
        XUSE(fPCFTRI, "SHARE")

        sx_SetOrder(sx_TagArea("PCFTRI1"))
        sx_Seek(mTransformId)


        ' PCFTRI1 is ordered so that a structure's lines follow one another; the loop stops at the
        ' first line of another structure or at end of file.
        Do While (sx_GetString("I_IDENT") = mTransformId) And (sx_Eof() = 0)

            If (sx_GetString("I_TYPE") = "I") Then

                mUnit = sx_GetDouble("I_UNIT")
                mQuant = sx_GetDouble("I_QUANT")
                mCost = (mUnit * mQuant)
                TVAL = TVAL + mCost

                Dim vGrid As String
                ' The leading tab leaves grid column 0 empty, so the product code goes in column
                ' 1.
                vGrid = vbTab

                vGrid = vGrid & sx_GetString("I_PRODUCT") & vbTab      ' 0
                vGrid = vGrid & sx_GetString("I_PROD_NM") & vbTab       ' 1
                vGrid = vGrid & mQuant & vbTab                          ' 2

                ' With mDec "2", 1234.5 shows as 1,234.50; any other value gives five decimals
                ' (1,234.50000).
                If mDec = "2" Then
                    vGrid = vGrid & Format(mUnit, "###,##0.00") & vbTab     ' 3
                    vGrid = vGrid & Format(mCost, "###,##0.00") & vbTab     ' 4
                Else
                    vGrid = vGrid & Format(mUnit, "###,##0.00000") & vbTab     ' 3
                    vGrid = vGrid & Format(mCost, "###,##0.00000") & vbTab     ' 4
                End If


                ' The record number is kept in the last column, though nothing in this form reads
                ' it back.
                vGrid = vGrid & sx_RecNo()     ' 5

                Grid1.AddItem(vGrid)

            ElseIf (sx_GetString("I_TYPE") = "O") Then

                mUnit = sx_GetDouble("I_UNIT")
                mQuant = sx_GetDouble("I_QUANT")
                mCost = (mUnit * mQuant)

                sProd.Text = sx_GetString("I_PRODUCT")
                sName.Text = sx_GetString("I_PROD_NM")
                sQuant.Text = sx_GetDouble("I_QUANT")

                If sQuant.Text > 0 Then
                    ' TVAL holds only the "I" lines read before this "O" line. For example, 2 ×
                    ' 1.50 + 4 × 0.25 = 4.00, and an output quantity of 8 gives a unit cost of
                    ' 0.50.
                    mCusto = (TVAL / mQuant)

                Else : mCusto = 0
                End If

                If mDec = "2" Then
                    sUnit.Text = Format(mCusto, "###,##0.00")
                    sCustoTot.Text = Format(TVAL, "###,##0.00")
                Else
                    sUnit.Text = Format(mCusto, "###,##0.00000")
                    sCustoTot.Text = Format(TVAL, "###,##0.00000")
                End If

            End If

            sx_Skip((1))

        Loop

        sx_Close()
        Grid1.Focus()

    End Function

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        '---> Afectação do Leitor FoxPro
        XUSE(fPCFTRS, "SHARE")

        '---> Elemento Anterior
        sx_SetOrder(sx_TagArea("PCFTRS1"))
        sx_Seek(mTransformId)
        ' Steps back one record from the current key in PCFTRS1 order.
        sx_Skip((-1))
        ' At the start of the file, the table is closed and the form keeps showing the current
        ' structure.
        If sx_Bof() <> 0 Then
            sx_Close()
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If

        sEstrutura.Text = sx_GetString("T_IDENT")
        sNomeEstrutura.Text = sx_GetString("T_DESCR")
        sDateEstrutura.Text = xx_GetDateString("T_DATE")

        sx_Close()

        mTransformId = Trim(sEstrutura.Text)

        Show_Data()

    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        '---> Afectação do Leitor FoxPro
        XUSE(fPCFTRS, "SHARE")

        '---> Elemento Posterior
        sx_SetOrder(sx_TagArea("PCFTRS1"))
        sx_Seek(mTransformId)
        sx_Skip((1))
        ' At the end of the file, the table is closed and the display is left as it is.
        If sx_Eof() <> 0 Then
            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If

        sEstrutura.Text = sx_GetString("T_IDENT")
        sNomeEstrutura.Text = sx_GetString("T_DESCR")
        sDateEstrutura.Text = xx_GetDateString("T_DATE")

        sx_Close()

        mTransformId = Trim(sEstrutura.Text)

        Show_Data()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim oPrint As New PCFPRO_Fabrico_Print
        oPrint.ShowDialog()
    End Sub

    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click

        ' This view is disposed when the edit dialog closes (Mono).

        '---> Modificação da Ficha
        Dim oModify As New PCFPRO_Fabrico_Modify
        oModify.ShowDialog()
        ' The view is closed once the edit dialog returns, so any changes show only when it is
        ' opened again.
        Dispose()

    End Sub
End Class
