' Drives the inventory list form's navigator bar and context menu. A navigator click chooses which
' of twelve inventory tables the form works on, stores its path in fPCFINV and rebuilds that
' table's four index tags. Menu items either open a modal dialog and then redraw through
' Show_Data, or only arm the grid by setting mFunction, mGridActive and the focus highlight. Each
' Apollo call acts on the currently selected work area. So every routine opens its table with XUSE
' before any Apollo call and closes it afterwards, so the next routine can reopen it in a
' different mode.
Imports Apollo

Partial Public Class PCFIVL_Lista
    Inherits System.Windows.Forms.Form

    '=================================================================================================
    Private Sub eBar_NodeMouseClick(ByVal e As System.EventArgs, ByVal oNode As PureComponents.Navigator.Node) Handles eBar.NodeMouseClick
        ' Holds the compound index file path that matches the table chosen below.
        Dim fCDX As Object
        ' Node indexes start at zero, so the first node gives "1". For example, the third node
        ' (Index 2) gives "3" and selects PCFINVC with PCFINVC.CDX.
        mInvFiltro = CStr(oNode.Index + 1)

        Select Case mInvFiltro
            Case "1"
                Text = "Inventário Nº 1: " & mNm01
                fPCFINV = mPath1 & "PCFINV"
                fCDX = mPath1 & "PCFINV.CDX"

            Case "2"
                Text = "Inventário Nº 2: " & mNm02
                fPCFINV = mPath1 & "PCFINVB"
                fCDX = mPath1 & "PCFINVB.CDX"

            Case "3"
                Text = "Inventário Nº 3: " & mNm03
                fPCFINV = mPath1 & "PCFINVC"
                fCDX = mPath1 & "PCFINVC.CDX"

            Case "4"
                Text = "Inventário Nº 4: " & mNm04
                fPCFINV = mPath1 & "PCFINVD"
                fCDX = mPath1 & "PCFINVD.CDX"

            Case "5"
                Text = "Inventário Nº 5: " & mNm05
                fPCFINV = mPath1 & "PCFINVE"
                fCDX = mPath1 & "PCFINVE.CDX"

            Case "6"
                Text = "Inventário Nº 6: " & mNm06
                fPCFINV = mPath1 & "PCFINVF"
                fCDX = mPath1 & "PCFINVF.CDX"

            Case "7"
                Text = "Inventário Nº 7: " & mNm07
                fPCFINV = mPath1 & "PCFINVG"
                fCDX = mPath1 & "PCFINVG.CDX"

            Case "8"
                Text = "Inventário Nº 8: " & mNm08
                fPCFINV = mPath1 & "PCFINVH"
                fCDX = mPath1 & "PCFINVH.CDX"

            Case "9"
                Text = "Inventário Nº 9: " & mNm09
                fPCFINV = mPath1 & "PCFINVI"
                fCDX = mPath1 & "PCFINVI.CDX"

            Case "10"
                Text = "Inventário Nº 10: " & mNm10
                fPCFINV = mPath1 & "PCFINVJ"
                fCDX = mPath1 & "PCFINVJ.CDX"

            Case "11"
                Text = "Inventário Nº 11: " & mNm11
                fPCFINV = mPath1 & "PCFINVK"
                fCDX = mPath1 & "PCFINVK.CDX"

            Case "12"
                Text = "Inventário Nº 12: " & mNm12
                fPCFINV = mPath1 & "PCFINVL"
                fCDX = mPath1 & "PCFINVL.CDX"

            ' Any node beyond the twelfth falls back to inventory 1, so fPCFINV and the caption
            ' are always set.
            Case Else
                Text = "Inventário Nº 1: " & mNm01
                fPCFINV = mPath1 & "PCFINV"
                fCDX = mPath1 & "PCFINV.CDX"
        End Select

        '1ST. INDEX - BY PRODUCT
        XUSE(fPCFINV, "EXCLUSIVE")
        ' The table is opened exclusively so the index tags can be rebuilt. Each sx_IndexTag call
        ' builds one tag in the CDX from the key expression given. The tag order (product,
        ' zone+product, description, matricula+seq) follows the mSeq values 1 to 4 set by the
        ' sequence menu items.
        ApolloAPI.sx_IndexTag(fCDX, "PCFINV1", "I_PRODUCT", 0, 0, "")

        '2ND. INDEX - BY ZONE+PRODUCT
        ApolloAPI.sx_IndexTag(fCDX, "PCFINV2", "I_LOC+I_PRODUCT", 0, 0, "")

        '3RD. INDEX - BY DESCRIPTION
        ApolloAPI.sx_IndexTag(fCDX, "PCFINV3", "I_NAME", 0, 0, "")

        '4RTH. INDEX - BY MATRICULA+SEQ
        ApolloAPI.sx_IndexTag(fCDX, "PCFINV4", "I_MATRIC+I_SEQ", 0, 0, "")
        ' Closes the exclusive open so Show_Data and other routines can open the table again.
        ApolloAPI.sx_Close()
        Show_Data()
    End Sub

    '==================================================================================================
    Function xRecalc()
        ' Copies the current average cost from the product table into every inventory record. It
        ' walks the inventory in PCFINV1 order and seeks each I_PRODUCT in the product table. It
        ' writes P_EPMC into I_UNIT, or 0 when the product is not found, and always returns True.
        Dim xArea As Object = Nothing
        Dim xAreaPro As Object = Nothing

        ' The inventory is opened read-write and the products shared. Each sx_SetOrder runs right
        ' after its XUSE, so it applies to the area just opened.
        xArea = xUSE(fPCFINV, "RW")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFINV1"))
        xAreaPro = xUSE(fPCFPRO, "SHARE")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFPRO1"))

        ' The product area was opened last and is still selected, so the inventory area must be
        ' selected again before positioning at the top.
        ApolloAPI.sx_Select(xArea)
        ApolloAPI.sx_GoTop()
        Do While ApolloAPI.sx_Eof() = 0
            ' Keeps the form responsive while the loop runs over the whole table.
            Application.DoEvents()

            mProduct = ApolloAPI.sx_GetString("I_PRODUCT")
            ApolloAPI.sx_Select(xAreaPro)
            ApolloAPI.sx_Seek(mProduct)
            ' A seek that finds no match leaves the product area at end of file, which is treated
            ' as a unit cost of zero.
            If ApolloAPI.sx_Eof Then
                mUnit = 0
            Else
                mUnit = ApolloAPI.sx_GetDouble("P_EPMC")
            End If
            ' Switch back to the inventory area before writing, because the seek left the product
            ' area selected.
            ApolloAPI.sx_Select(xArea)
            ' Locks the current record before writing into it, since the table may be shared by
            ' other users.
            ApolloAPI.sx_Rlock(ApolloAPI.sx_RecNo())
            ApolloAPI.sx_PutDouble("I_UNIT", mUnit)
            ' I_UNIT is in none of the index keys, so writing it does not move the record within
            ' PCFINV1 order, and the skip reaches each record once.
            ApolloAPI.sx_Skip(1)
        Loop
        ' Closes both the inventory and product areas opened above.
        ApolloAPI.sx_CloseAll()
        Return True
    End Function

    '=================================================================================================
    Private Sub AdicionaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdicionaToolStripMenuItem.Click
        ' The dialog is modal, so Show_Data runs only after it closes and then shows any items it
        ' added.
        Dim mForm As New PCFINV_Add_Item
        mForm.ShowDialog()
        Show_Data()
    End Sub

    '=================================================================================================
    Private Sub VisualizaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisualizaToolStripMenuItem.Click
        ' View, Modify and Delete change no records here. They only set the mode and the green
        ' focus style so the grid shows which row the action will use.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View"
        mGridActive = True
    End Sub

    '=================================================================================================
    Private Sub ModificaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModificaToolStripMenuItem.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Modify"
        mGridActive = True
    End Sub

    '=================================================================================================
    Private Sub EliminaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminaToolStripMenuItem.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Delete"
        mGridActive = True
    End Sub

    '=================================================================================================
    Private Sub ImprimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimeToolStripMenuItem.Click
        ' The mode is set before the print dialog opens.
        mFunction = "PrintCur"
        Dim mForm As New PCFUTL_Inventario
        mForm.ShowDialog()
    End Sub

    '=================================================================================================
    Private Sub GeraInventárioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeraInventárioToolStripMenuItem.Click
        Dim xMsg As Object = Nothing
        Dim xButtons As Object = Nothing
        Dim xStyle As Object = Nothing

        ' Opens the table only to count its records, then closes it straight away.
        XUSE(fPCFINV, "SHARE")
        Dim mCount As Object = ApolloAPI.sx_RecCount
        ApolloAPI.sx_Close()

        ' A table that already holds items needs confirmation before more are generated; an empty
        ' table goes straight to the generator.
        If mCount > 0 Then
            xMsg = "Inventário com itens" & vbCrLf & "Tem a certeza que que adicionar mais itens?"
            xButtons = MsgBoxStyle.Question Or MsgBoxStyle.YesNo
            ' xStyle is Nothing, so the message box is shown with the default title.
            If vbYes = MsgBox(xMsg, xButtons, xStyle) Then
                Dim mForm As New PCFINV_Gera_Inventário
                mForm.ShowDialog()
                Show_Data()
            Else
                Exit Sub
            End If
        Else
            Dim mForm As New PCFINV_Gera_Inventário
            mForm.ShowDialog()
            Show_Data()
        End If
    End Sub

    '=================================================================================================
    Private Sub ApagaItensDoInventárioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApagaItensDoInventárioToolStripMenuItem.Click
        Dim xMsg As Object = Nothing
        Dim xButtons As Object = Nothing
        Dim xStyle As Object = Nothing

        xMsg = "Esta opção apaga todos os itens do Inventário de uma forma permanente" & vbCrLf & "Tem a certeza que quer eliminar?"
        xButtons = MsgBoxStyle.Question Or MsgBoxStyle.YesNo

        If vbYes = MsgBox(xMsg, xButtons, xStyle) Then
            ' sx_Zap removes every record and requires the table to be opened exclusively. It
            ' fails if another user has the table open.
            XUSE(fPCFINV, "EXCLUSIVE")
            ApolloAPI.sx_Zap()
            ApolloAPI.sx_Close()
            Show_Data()
            MsgBox("Ficheiro limpo", MsgBoxStyle.Information, xStyle)
        End If
    End Sub

    '=================================================================================================
    Private Sub RecalculaPMCsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecalculaPMCsToolStripMenuItem.Click
        Dim xMsg As Object = Nothing
        Dim xButtons As Object = Nothing
        Dim xStyle As Object = Nothing

        xMsg = "Esta opção substitui os preços de custo correntemente no Inventário" & vbCrLf
        xMsg &= "com os Preços Médios de Custo actuais registados no ficheiro de Produtos" & vbCrLf
        xMsg &= "Tem a certeza que quer fazer a substituição?"
        xButtons = MsgBoxStyle.Question Or MsgBoxStyle.YesNo

        If vbYes = MsgBox(xMsg, xButtons, xStyle) Then
            ' The True returned by xRecalc is not checked. The redraw and message always follow
            ' once xRecalc returns.
            xRecalc()
            Show_Data()
            MsgBox("Substituição concluída", MsgBoxStyle.Information, xStyle)
        End If
    End Sub

    '=================================================================================================
    Private Sub TotaisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TotaisToolStripMenuItem.Click
        ' Sums quantity times unit cost over all records in the table's natural order. For
        ' example, 3 at 2.50 plus 1 at 4.00 gives 11.50, shown as "11.50"; 1234.5 shows as
        ' "1,234.50" with the current culture's separators.
        mAccum = 0
        XUSE(fPCFINV, "RW")
        ApolloAPI.sx_GoTop()
        Do While ApolloAPI.sx_Eof() = 0
            mAccum += (ApolloAPI.sx_GetDouble("I_QUANT") * ApolloAPI.sx_GetDouble("I_UNIT"))
            ApolloAPI.sx_Skip(1)
        Loop
        ApolloAPI.sx_CloseAll()
        MsgBox("TOTAL: " & Format(mAccum, "###,###,##0.00"))
    End Sub

    '===========================================================================================
    Private Sub ProdutosParaPsionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProdutosParaPsionToolStripMenuItem.Click
        ' Opens the dialog that builds the product file for Psion; the list is not redrawn
        ' afterwards.
        Dim mForm As New PCFINV_Cria_PSIPRO
        mForm.ShowDialog()
    End Sub

    '=================================================================================================
    Private Sub IntegraStocksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntegraStocksToolStripMenuItem.Click
        ' Opens the stock integration dialog; the list is not redrawn afterwards.
        Dim mForm As New PCFINV_Integra_Inventário
        mForm.ShowDialog()
    End Sub

    '==================================================================================
    Private Sub miFindProduto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindProduto.Click
        ' mFindInd tells the shared find dialog which key to search: "Pro" for product here, "Mat"
        ' for matricula below.
        mFindInd = "Pro"
        Dim mForm As New PCFINV_Find
        mForm.ShowDialog()
        ' Redraws after the search so the list reflects any position the find dialog chose.
        Show_Data()
    End Sub

    '=================================================================================================
    Private Sub miFindMatricula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindMatricula.Click
        mFindInd = "Mat"
        Dim mForm As New PCFINV_Find
        mForm.ShowDialog()
        Show_Data()
    End Sub

    '=================================================================================================
    Private Sub miSeqProduto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqProduto.Click
        ' Each sequence item sets mSeq to 1–4, matching the tags PCFINV1–PCFINV4. It resets
        ' mPointer to 0 so the redraw starts from the top in the new order.
        mSeq = 1
        mPointer = 0
        Show_Data()
    End Sub

    '=================================================================================================
    Private Sub miSeqLocal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqLocal.Click
        ' Order 2 is zone plus product.
        mSeq = 2
        mPointer = 0
        Show_Data()
    End Sub

    '=================================================================================================
    Private Sub miSeqDescr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqDescr.Click
        ' Order 3 is by description.
        mSeq = 3
        mPointer = 0
        Show_Data()
    End Sub

    '=================================================================================================
    Private Sub miSeqMatricula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqMatricula.Click
        ' Order 4 is matricula plus sequence.
        mSeq = 4
        mPointer = 0
        Show_Data()
    End Sub

    '=================================================================================================
    Private Sub miMemProduto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMemProduto.Click
        ' MemProd and MemMat arm the grid the same way as View, Modify and Delete, but with their
        ' own mode values.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "MemProd"
        mGridActive = True
    End Sub

    '=================================================================================================
    Private Sub miMemMatricula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMemMatricula.Click
        ' Same focus style as the other grid modes, with mode "MemMat".
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "MemMat"
        mGridActive = True
    End Sub

End Class
