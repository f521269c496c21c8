' Lists a client's open order lines in a grid, lets the user tick lines and set how much of each
' to move, then drops fully moved lines from the grid. Loading the form looks up the client in the
' NORVALIA table to fill zCliCode and zCliName, which xShowEncs then uses to seek that client's
' status "A" lines in the PCFICL table. Ticking a row, by hand or through the select-all menu,
' fills its quantity to move from the outstanding quantity, and unticking sets it to 0. The
' transfer button asks for confirmation, then xLoadOrders counts the ticked rows, reports the
' count and removes rows whose quantity to move covers the outstanding quantity.
Imports GARTAREL.Lasernet1
Imports GARTAREL.Lasernet2
Imports GARTAREL.Lasernet3
Imports GARTAREL.LasernetX
Imports GARTAREL.Lasernet4
Imports Apollo.ApolloAPI
Imports Infragistics.Win
Imports C1.Win.C1FlexGrid


Public Class PCF125_Transfere

    Private Sub PCF125_Transfere_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Seeks mCliCode through the NORVALIA1 tag; if no record is found, zCliCode and zCliName
        ' keep their earlier values and xShowEncs searches with those.
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mCliCode)
        If sx_Eof() = 0 Then
            zCliCode = sx_GetString("C_CLIENT")
            zCliName = sx_GetString("C_NAME")
        End If
        sx_Close()

        ' Only the tick column 1 and the quantity-to-move column 7 can be edited, and column 7 is
        ' tinted to show where to type.
        Grid1.Cols(0).AllowEditing = False
        Grid1.Cols(1).AllowEditing = True
        Grid1.Cols(2).AllowEditing = False
        Grid1.Cols(3).AllowEditing = False
        Grid1.Cols(4).AllowEditing = False
        Grid1.Cols(5).AllowEditing = False
        Grid1.Cols(6).AllowEditing = False
        Grid1.Cols(7).AllowEditing = True
        Grid1.Cols(7).Style.BackColor = Color.LightYellow
        Grid1.Cols(8).AllowEditing = False
        Grid1.Cols(9).AllowEditing = False
        xShowEncs()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Public Function xShowEncs()

        Dim zFirst
        zFirst = True

        ' Keeps only the header row, so calling xShowEncs again rebuilds the list instead of
        ' appending to it.
        Grid1.Rows.Count = 1
        Grid1.SelectionMode = SelectionModeEnum.Row
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.HighLight = HighLightEnum.Never
        Grid1.ShowCursor = False

        mIcl = XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL4"))
        ' The seek key is status "A" followed by the client code, so the cursor lands on this
        ' client's first open line under the PCFICL4 order.
        sx_Seek("A" & zCliCode)

        Dim I

        I = 0

        Do While sx_GetString("I_CLIENT") = zCliCode And Not sx_Eof()
            'Alterado dia 12 Junho 2009 devido à "Morosidade"

            mStatus = sx_GetString("I_STATUS")
            Dim vaux1 As Object = False

            If mStatus = "A" Then
                vaux1 = True
            End If
            If vaux1 = True Then
                Dim mEntregue, mQtd, mDate, mIvaTp
                mQuant = sx_GetDouble("I_QUANT")
                mEntregue = sx_GetDouble("I_ENTREGUE")
                ' Outstanding is ordered minus delivered: 1500 ordered and 300 delivered gives
                ' 1200, shown as 1,200 in column 6.
                mQtd = mQuant - mEntregue
                mDate = xx_GetDateString("I_DATE")
                mUnit = sx_GetDouble("I_UNIT")
                mDesct1 = sx_GetDouble("I_DESCT")
                mDesct2 = sx_GetDouble("I_DESCT2")
                mDesct3 = sx_GetDouble("I_DESCT3")
                mDesct4 = sx_GetDouble("I_DESCT4")
                mIvaTp = sx_GetString("I_IVA_TP")
                mTaxaIva = sx_GetDouble("I_IVA")
                mMoeda = sx_GetString("I_MOEDA")
                mCambio = sx_GetDouble("I_CAMBIO")
                xCalcItem(mQtd, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)
                ' Builds one tab-separated row: column 0 empty, 1 the tick as False, 2 product, 3
                ' description, 4 ordered, 5 delivered, 6 outstanding, 7 quantity to move starting
                ' at 0, 8 mUnitAfterDiscount as it stands after xCalcItem, 9 I_NUMBER and 10 the
                ' record number.
                Dim zTemp As String
                zTemp = String.Empty
                zTemp &= vbTab
                zTemp &= CStr(False) & vbTab
                zTemp &= sx_GetString("I_PRODUCT") & vbTab
                zTemp &= sx_GetString("I_DESC_1") & vbTab
                zTemp &= Format(mQuant, "###,##0") & vbTab
                zTemp &= Format(mEntregue, "###,##0") & vbTab
                zTemp &= Format(mQtd, "###,##0") & vbTab
                zTemp &= Format(0, "###,##0") & vbTab
                ' An mDec of 5 shows the price with five decimals; any other value shows two.
                If mDec = 5 Then
                    zTemp &= Format(mUnitAfterDiscount, "###,##0.00000") & vbTab
                Else
                    zTemp &= Format(mUnitAfterDiscount, "##,###,##0.00") & vbTab
                End If
                zTemp &= sx_GetString("I_NUMBER") & vbTab

                zTemp &= sx_RecNo()
                Grid1.AddItem(zTemp)
            End If
            sx_Skip(1)


            ' Inserido em 2 de Fevereiro de 2004
            ' After introducing envass orders on 12/10/04
            If sx_GetString("I_STATUS") <> "A" Then
                sx_GoBottom()
                sx_Skip(1)
            End If
        Loop
        sx_CloseAll()

    End Function

    Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click
        ' Nothing changes unless the user answers Yes.
        If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, Nothing) = MsgBoxResult.Yes Then
            xLoadOrders()
        End If
    End Sub

    Private Sub SeleccionaTodosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeleccionaTodosToolStripMenuItem.Click
        Dim row As Object

        ' Row 0 is the header, so data rows start at 1.
        For row = 1 To Grid1.Rows.Count - 1
            Dim Status As Object

            Status = Grid1.GetData(row, 6)
            ' Ticks each row and copies its outstanding quantity into column 7, the same values
            ' AfterEdit sets for a single tick.
            Grid1.SetData(row, 1, True)
            Grid1.SetData(row, 7, Status)
        Next

    End Sub

    Private Sub DesmarcaTodosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesmarcaTodosToolStripMenuItem.Click
        Dim row As Object
        For row = 1 To Grid1.Rows.Count - 1
            Grid1.SetData(row, 1, False)
            Grid1.SetData(row, 7, 0)
        Next
    End Sub

    Public Function xLoadOrders()
        Dim row As Object
        Dim Total As Object
        Dim zNumber As Object
        Dim zStatus As Object

        'verifica se pelo menos uma foi selecionada
        Total = 0
        For row = 1 To Grid1.Rows.Count - 1
            If Grid1.GetData(row, 1) = True Then
                Total += 1
            End If
        Next
        If Total = 0 Then
            MsgBox("Seleccione pelo menos uma encomenda", MsgBoxStyle.Critical, Nothing)
            Exit Function
        End If

        'valida
        Dim zTotal As Object
        zTotal = 0
        For row = 1 To Grid1.Rows.Count - 1
            If Grid1.GetData(row, 1) = True Then
                zNumber = Grid1.GetData(row, 2)
                zStatus = Grid1.GetData(row, 7)
                mUnit = Grid1.GetData(row, 8)
                zTotal += 1
            End If
        Next

        ' zTotal is the number of ticked rows; the message only reports it, and no table is
        ' written here.
        MsgBox("AINDA EM TESTE - Transferiria " & zTotal & " entradas para o documento", MsgBoxStyle.Information, Nothing)

        ' retira da grid
        For row = Grid1.Rows.Count - 1 To 1 Step -1
            ' The loop runs from the last row upward, so removing a row never shifts a row still
            ' to be checked.
            If Grid1.GetData(row, 1) = True Then
                zStatus = Grid1.GetData(row, 6)
                zStatus = Grid1.GetData(row, 7)
                ' A ticked row is removed only when its quantity to move (column 7) reaches its
                ' outstanding quantity (column 6).
                If CDbl(Grid1.GetData(row, 7)) >= CDbl(Grid1.GetData(row, 6)) Then
                    ' For example, outstanding 1,200 with 500 to move keeps the row, while 1,200
                    ' to move removes it.
                    Grid1.RemoveItem(row)
                End If
            End If

        Next


    End Function

    Private Sub Grid1_AfterEdit(ByVal sender As System.Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles Grid1.AfterEdit
        Dim zStatus


        If Grid1.Rows.Count > 1 And zStatus = False And e.Col = 1 Then
            ' Ticking a row sets the quantity to move to the full outstanding amount, and
            ' unticking sets it to 0. This runs only after edits to the tick column.
            If Grid1.GetData(Grid1.Row, 1) = True Then
                ' Grid1.Row is the row just edited, so the tick and column 7 are set on that row.
                Dim T = Grid1.Row
                Dim zMax = Grid1.GetData(T, 6)
                Grid1.SetData(T, 1, True)
                Grid1.SetData(T, 7, zMax)
            Else
                Dim T = Grid1.Row
                Dim zMax = Grid1.GetData(T, 6)
                Grid1.SetData(T, 1, False)
                Grid1.SetData(T, 7, 0)
            End If
        End If

    End Sub


End Class
