' Shows one product's stock split across up to ten warehouses, with an extra row for anything not
' tied to one of them. On load, the first ten warehouse records label the rows, then xShowStocks
' fills the figures for the product at record number mPointerP2. The Next and Prev buttons move
' mPointerP2 one record along the product table, in the order picked by mSeqP, and then redraw.
' Each routine opens a table, reads from it and closes it before the next table is opened.
Option Explicit On

Imports Apollo.ApolloAPI

Public Class PCFPRO_Armazens

    Private Sub PCFPRO_Armazens_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim xSpace As Object
        Dim xCount As Integer

        xSpace = XUSE(Dranovik1.fPCFARM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFARM1"))

        xCount = 1
        ' Stops after ten records or at end of file; with fewer than ten warehouses the remaining
        ' row labels keep their designer text. Rows are matched by position only: the first record
        ' in PCFARM1 order labels row 1, whose figures come from location "A", the second labels
        ' location "B", and so on.
        Do While Not sx_Eof() And xCount < 11
            Select Case xCount
                Case 1
                    sA1d.Text = sx_GetString("A_CODE") & " " & sx_GetString("A_NAME")
                Case 2
                    sA2d.Text = sx_GetString("A_CODE") & " " & sx_GetString("A_NAME")
                Case 3
                    sA3d.Text = sx_GetString("A_CODE") & " " & sx_GetString("A_NAME")
                Case 4
                    sA4d.Text = sx_GetString("A_CODE") & " " & sx_GetString("A_NAME")
                Case 5
                    sA5d.Text = sx_GetString("A_CODE") & " " & sx_GetString("A_NAME")
                Case 6
                    sA6d.Text = sx_GetString("A_CODE") & " " & sx_GetString("A_NAME")
                Case 7
                    sA7d.Text = sx_GetString("A_CODE") & " " & sx_GetString("A_NAME")
                Case 8
                    sA8d.Text = sx_GetString("A_CODE") & " " & sx_GetString("A_NAME")
                Case 9
                    sA9d.Text = sx_GetString("A_CODE") & " " & sx_GetString("A_NAME")
                Case 10
                    sA10d.Text = sx_GetString("A_CODE") & " " & sx_GetString("A_NAME")
            End Select
            sx_Skip(1)
            xCount += 1
        Loop
        ' The warehouse table is closed before xShowStocks opens the product table.
        sx_Close()

        xShowStocks()

    End Sub
    ''' <summary>
    ''' Disposing the form closes it; Escape in the key handler below does the same.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub PCFPRO_Armazens_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        XUSE(Dranovik1.fPCFPRO, "SHARE")

        ' mSeqP chooses which of the three product indexes defines "next"; any other value sets no
        ' order here.
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select
        ' Repositions on the current product and steps one record; at end of file the table is
        ' closed, mPointerP2 is left unchanged and nothing is redrawn.
        sx_Go(mPointerP2)
        sx_Skip(1)
        If sx_Eof() Then
            sx_Close()
            MsgBox(xLang("Fim do Ficheiro", "End of File", "Fin del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If

        ' The new record number is kept so xShowStocks reads this product after the table is
        ' closed.
        mPointerP2 = sx_RecNo()

        sx_Close()

        xShowStocks()

    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        XUSE(Dranovik1.fPCFPRO, "SHARE")


        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select
        sx_Go(mPointerP2)
        sx_Skip(-1)
        ' Same as Next but stepping backwards; at beginning of file the current product stays on
        ' screen.
        If sx_Bof() Then
            sx_Close()
            MsgBox(xLang("Início do Ficheiro", "Beginning of File", "Inicio del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If


        mPointerP2 = sx_RecNo()
        sx_Close()

        xShowStocks()

    End Sub
    ''' <summary>
    ''' Reads the product at mPointerP2, then adds up its stock movements by location letter and
    ''' writes initial, moved and resulting quantities into the ten warehouse rows, the extra row
    ''' and the overall total.
    ''' </summary>
    Function xShowStocks()
        Dim xSpace As Object
        Dim xI_a, xI_b, xI_c, xI_d, xI_e, xI_f, xI_g, xI_h, xI_i, xI_j As Object
        Dim xStK, xStockInit, xStockQuant, xTI, Y, xInvDt As Object
        Dim xA_a, xA_b, xA_c, xA_d, xA_e, xA_f, xA_g, xA_h, xA_i, xA_j As Object
        Dim xI_x, xM_x As Object

        xSpace = XUSE(Dranovik1.fPCFPRO, "SHARE")

        sx_Go(mPointerP2)

        mProduct = sx_GetString("P_PRODUCT")
        mProdName = sx_GetString("P_NAME")

        xStockInit = sx_GetDouble("P_STK_INI")
        xStockQuant = sx_GetDouble("P_STK_QUA")
        xInvDt = xx_GetDateString("P_INV_DT")
        xI_a = sx_GetDouble("P_INIT_A")
        xI_b = sx_GetDouble("P_INIT_B")
        xI_c = sx_GetDouble("P_INIT_C")
        xI_d = sx_GetDouble("P_INIT_D")
        xI_e = sx_GetDouble("P_INIT_E")
        xI_f = sx_GetDouble("P_INIT_F")
        xI_g = sx_GetDouble("P_INIT_G")
        xI_h = sx_GetDouble("P_INIT_H")
        xI_i = sx_GetDouble("P_INIT_I")
        xI_j = sx_GetDouble("P_INIT_J")

        sx_Close()

        xTI = xI_a + xI_b + xI_c + xI_d + xI_e + xI_f + xI_g + xI_h + xI_i + xI_j

        ' Initial stock not assigned to any warehouse, e.g. P_STK_INI 100 with P_INIT_A 30 and
        ' P_INIT_B 50 gives xTI 80 and xI_x 20.
        xI_x = xStockInit - xTI

        xA_a = 0
        xA_b = 0
        xA_c = 0
        xA_d = 0
        xA_e = 0
        xA_f = 0
        xA_g = 0
        xA_h = 0
        xA_i = 0
        xA_j = 0
        xM_x = 0

        xSpace = XUSE(Dranovik1.fPCFMOV, "SHARE")

        sx_SetOrder(sx_TagArea("PCFMOV3"))
        ' PCFMOV3 is searched by product code; the loop then reads consecutive movements while
        ' A_PRODUCT still matches.
        sx_Seek(mProduct)

        Do While sx_GetString("A_PRODUCT") = mProduct And Not sx_Eof()

            xStK = sx_GetString("A_STOCK_TP")
            mType = sx_GetString("A_TYPE")
            mDocTp = sx_GetString("A_DOC_TP")

            ' Only movements whose stock type is "S" are counted; all others are skipped.
            Select Case xStK

                Case "S"
                    mQuant = sx_GetDouble("A_QUANT")

                    ' Type "2" or "3" negates the quantity and document type "C" negates it again,
                    ' so quantity 5 with type "2" and document "C" goes -5 then back to 5.
                    If mType = "2" Or mType = "3" Then mQuant = mQuant * -1
                    If mDocTp = "C" Then mQuant = mQuant * -1

                    ' The location is trimmed before matching; a blank or any letter outside A to
                    ' J goes into the unlocated total xM_x.
                    Select Case Trim(sx_GetString("A_LOC"))
                        Case "A"
                            xA_a = xA_a + mQuant
                        Case "B"
                            xA_b = xA_b + mQuant
                        Case "C"
                            xA_c = xA_c + mQuant
                        Case "D"
                            xA_d = xA_d + mQuant
                        Case "E"
                            xA_e = xA_e + mQuant
                        Case "F"
                            xA_f = xA_f + mQuant
                        Case "G"
                            xA_g = xA_g + mQuant
                        Case "H"
                            xA_h = xA_h + mQuant
                        Case "I"
                            xA_i = xA_i + mQuant
                        Case "J"
                            xA_j = xA_j + mQuant
                        Case Else
                            xM_x = xM_x + mQuant
                    End Select

            End Select

            sx_Skip(1)
        Loop
        ' Closes every open table, including the movement table opened above.
        sx_CloseAll()

        ' Each row shows the warehouse's initial quantity, its net movement and their sum.
        sI1.Text = xI_a : sM1.Text = xA_a : sA1.Text = xI_a + xA_a
        sI2.Text = xI_b : sM2.Text = xA_b : sA2.Text = xI_b + xA_b
        sI3.Text = xI_c : sM3.Text = xA_c : sA3.Text = xI_c + xA_c
        sI4.Text = xI_d : sM4.Text = xA_d : sA4.Text = xI_d + xA_d
        sI5.Text = xI_e : sM5.Text = xA_e : sA5.Text = xI_e + xA_e
        sI6.Text = xI_f : sM6.Text = xA_f : sA6.Text = xI_f + xA_f
        sI7.Text = xI_g : sM7.Text = xA_g : sA7.Text = xI_g + xA_g
        sI8.Text = xI_h : sM8.Text = xA_h : sA8.Text = xI_h + xA_h
        sI9.Text = xI_i : sM9.Text = xA_i : sA9.Text = xI_i + xA_i
        sI10.Text = xI_j : sM10.Text = xA_j : sA10.Text = xI_j + xA_j

        sIx.Text = xI_x + Y
        sMx.Text = xM_x
        ' The extra row's result is the unassigned initial stock plus the movements with no
        ' recognised location.
        sAx.Text = xI_x + xM_x

        ' The overall total comes from the product's own P_STK_INI and P_STK_QUA fields, not from
        ' adding up the rows.
        sArmTot.Text = xStockInit + xStockQuant

        sInvDt.Text = xInvDt

        ' The panel header shows the product code and name, trimmed, after the translated title.
        Me.NicePanel1.HeaderText = xLang("Stocks por Armazém", "Stocks by Warehouse ", "Stocks por Almacen", "???") & Trim(mProduct) & " - " & Trim(mProdName)

    End Function

End Class
