' Provides the line grid's keys, the tooltips, a dispatcher for an armed action, and the product
' search that feeds drag and drop. A menu handler such as m1Stat_Click sets mFunction and
' mGridActive. Enter in Grid1 then calls xDecideWhatToDo, which acts on the record number in the
' current row's last column and reloads the lines with Get_PcfIte_Items. xOpenProd fills DT1 and
' Grid2 from the product file, and a Grid2 row dragged onto Grid1 becomes a new line through
' mRecNo. Every file access here opens with XUSE and ends with sx_Close before the next file is
' opened.
Imports Apollo.ApolloAPI

' What PCFK23_ListItems calls and did not hold, written as its models PCFL23 (order lines) and PCF120
' (document lines) do it: the tooltips, the armed action on the chosen line, and the catalogue search.
Partial Public Class PCFK23_ListItems

    ''' <summary>
    ''' The letters listed in the Grid1 tip (V, A, M, E, O, T, Z, N) are the same letters handled in
    ''' Grid1_KeyPress.
    ''' </summary>
    Public Function xSetTooltips()
        ToolTip1.SetToolTip(Grid1, "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" + vbCrLf + _
            "ou então carregue na tecla direita do rato para ver esse menu. " + vbCrLf + _
            "Opcionalmente pode usar uma das teclas correspondentes às opções" + vbCrLf + _
            "disponíveis: V=Visualiza, A= Adiciona, M=Modifica, E=Elimina," + vbCrLf + _
            "O=Copia Orçamento, T=Totais, Z=Memoriza, N=Novo Produto")
        ToolTip1.SetToolTip(btnPrev, "Visualiza o orçamento anterior")
        ToolTip1.SetToolTip(btnNext, "Visualiza o orçamento seguinte")
        ToolTip1.SetToolTip(btnAdd, "Adiciona um novo item")
        ToolTip1.SetToolTip(btnHeader, "Visualiza o cabeçalho do orçamento")
        ToolTip1.SetToolTip(btnPrint, "Imprime o orçamento")
        ToolTip1.SetToolTip(btnReturn, "Sai deste ecrã")
        ToolTip1.SetToolTip(btnNewProd, "Adiciona um novo produto à base de dados")
    End Function

    ''' Runs the action armed in mFunction on the current Grid1 line (its last column holds the line's record).
    Public Function xDecideWhatToDo()
        ' Nothing runs unless an action is armed. Esc in Grid1_KeyPress clears the flag; this
        ' method leaves it set, so another Enter repeats the action.
        If mGridActive = True Then
            Dim mIteRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            ' Restores the idle focus look that m1Stat_Click replaced with the highlighted one.
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            If mFunction = "Modify Item" Or mFunction = "View Item" Then
                ' PCFK25_Modify reads the line from mOrcRec, which otherwise holds the quote header.
                Dim xOrcRec = mOrcRec
                mOrcRec = mIteRec
                Dim myform As New PCFK25_Modify
                myform.ShowDialog()
                mOrcRec = xOrcRec
                ' Modify and View share one dialog, but only Modify reloads the grid afterwards.
                If mFunction = "Modify Item" Then Get_PcfIte_Items()
            End If
            If mFunction = "Delete Item" Then
                If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Elimina") = MsgBoxResult.Yes Then
                    XUSE(fPCFITE, "RW")
                    sx_Go(mIteRec)
                    ' The quote number is read before the delete so the totals of that quote can
                    ' be recalculated once the line is gone.
                    mNumber = sx_GetString("I_ORCAM")
                    sx_Delete()
                    sx_Close()
                    ' The remaining lines keep their numbers after a delete; m1Recalc renumbers
                    ' them.
                    xCalcOrcCli(mNumber)
                    Get_PcfIte_Items()
                End If
            End If
            If mFunction = "Memoriza Produto" Then
                XUSE(fPCFITE, "SHARE")
                sx_Go(mIteRec)
                Dim cMyValue As String = sx_GetString("I_PRODUCT")
                sx_Close()
                System.Windows.Forms.Clipboard.SetDataObject(cMyValue)
            End If
            ' Marca Aceite/Não Aceite: the line turns accepted (C), an accepted one not accepted (X), dated as PCFK29 does.
            If mFunction = "Situação" Then
                XUSE(fPCFITE, "RW")
                sx_Go(mIteRec)
                sx_Rlock(mIteRec)
                ' Toggles the status: "C" becomes "X", and any other value, including "A" or "X",
                ' becomes "C".
                sx_PutString("I_STATUS", If(sx_GetString("I_STATUS") = "C", "X", "C"))
                sx_PutDateString("I_STAT_DT", Today)
                sx_Commit()
                sx_Close()
                Get_PcfIte_Items()
            End If
        End If
    End Function

    ''' Fills Grid2 with the products whose family ("Fam"), generic reference ("Gen") or name ("Nom") starts with sProduct.
    Public Function xOpenProd(ByVal mfilter)
        ' Empty search text returns before DT1 is cleared, so Grid2 keeps its previous rows.
        If Trim(sProduct.Text) = "" Then
            MsgBox("Por favor, indique a Família do Produto", MsgBoxStyle.Exclamation)
            sProduct.Focus()
            Exit Function
        End If
        DT1.Clear()
        ' The filter picks the field and its matching index: "Gen" uses P_REF_GEN with PCFPRO4,
        ' "Nom" uses P_NAME with PCFPRO2, and anything else, such as "Fam", uses P_PRODUCT with
        ' PCFPRO1. The seek and the prefix test must use the same ordering.
        Dim xField As String = If(mfilter = "Gen", "P_REF_GEN", If(mfilter = "Nom", "P_NAME", "P_PRODUCT"))
        Dim mLen = Len(Trim(sProduct.Text))
        XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea(If(mfilter = "Gen", "PCFPRO4", If(mfilter = "Nom", "PCFPRO2", "PCFPRO1"))))
        sx_Seek(Trim(sProduct.Text))
        ' Prefix test on the trimmed length: with text "AB", mLen is 2 and "ABC1" matches. The
        ' loop stops at the first record that does not match, so it relies on the index keeping
        ' all matches together after the seek.
        Do While sx_Eof() = 0 AndAlso Mid(sx_GetString(xField), 1, mLen) = Trim(sProduct.Text)
            Dim dRow As DataRow = DT1.NewRow()
            dRow("Produto") = sx_GetString("P_PRODUCT")
            dRow("Nome") = sx_GetString("P_NAME")
            dRow("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            ' Columns Preço1 to Preço6 come from P_VEN1E to P_VEN6E. Grid1_DragDrop takes P_VEN1E
            ' as the unit price.
            For i As Integer = 1 To 6
                dRow("Preço" & i) = sx_GetDouble("P_VEN" & i & "E")
            Next
            dRow("Recno") = sx_RecNo()
            DT1.Rows.Add(dRow)
            sx_Skip(1)
        Loop
        sx_Close()
        If DT1.Rows.Count = 0 Then
            MsgBox("Não existem produtos para essa família", MsgBoxStyle.Information)
            Exit Function
        End If
        Grid2.DataSource = DT1
        Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue
        Grid2.Focus()
        ' Activating row 0 gives Grid1_DragOver an active row whose Recno cell it can read.
        Grid2.ActiveRow = Grid2.Rows(0)
        Grid2.Rows(0).Selected = True
    End Function

    ' The keys, buttons and menu items of the lines (models PCFL23.Keys.vb Grid1_KeyPress/KeyDown, PCFL23.Load.vb m1Add/m1Tot/btnAdd).
    Private Sub Grid1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Grid1.KeyPress
        ' UCase makes letter keys case-insensitive. Chr(27) is Esc and disarms the action; Chr(13)
        ' is Enter and runs it.
        Select Case UCase(e.KeyChar)
            Case Chr(27)
                mGridActive = False
                Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
                Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
                Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Case "/" : K23Context.Show(Me, New Point(550, 300))
            Case Chr(13) : If mGridActive = True Then xDecideWhatToDo()
            Case "A" : m1Add_Click(sender, e)
            Case "V" : m1View_Click(sender, e)
            Case "M" : m1Mod_Click(sender, e)
            Case "E" : m1Del_Click(sender, e)
            Case "Z" : m1Mem_Click(sender, e)
            Case "O" : m1New_Click(sender, e)
            Case "T" : m1Tot_Click(sender, e)
            Case "N" : m1Prod_Click(sender, e)
        End Select
    End Sub

    Private Sub Grid1_KeyDown(sender As Object, e As KeyEventArgs) Handles Grid1.KeyDown
        ' Each function key opens its dialog modally.
        If e.KeyValue = Keys.F7 Then
            Call (New PCFPRO_Lista).ShowDialog()
        ElseIf e.KeyValue = Keys.F6 Then
            Call (New PCFFOR).ShowDialog()
        ElseIf e.KeyValue = Keys.F5 Then
            Call (New NORVALIA).ShowDialog()
        End If
    End Sub

    Private Sub m1Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Add.Click, btnAdd.Click
        ' Uses the same status "A" check as Grid1_DragDrop.
        If mStatus <> "A" Then
            MsgBox("Orçamento encontra-se Fechado. Não pode adicionar itens", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' The grid is reloaded after the dialog closes, whether or not an item was added.
        Call (New PCFK24_AddItem).ShowDialog()
        Get_PcfIte_Items()
    End Sub

    Private Sub m1Tot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Tot.Click
        Call (New PCFK27_Totais).ShowDialog()
    End Sub

    Private Sub Grid2_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid2.InitializeLayout
        ' ExtendedAutoDrag lets a row selection start a drag, which raises SelectionDrag.
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.ExtendedAutoDrag
    End Sub

    Private Sub Grid2_SelectionDrag(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Grid2.SelectionDrag
        ' DoDragDrop returns only when the drag ends, so Grid1_DragDrop has already run using the
        ' mRecNo set in Grid1_DragOver. The next line then sets mRecNo again from the active row.
        Grid2.DoDragDrop(Grid2.Selected.Cells, DragDropEffects.Copy)
        mRecNo = Grid2.Rows(Grid2.ActiveRow.Index).Cells("Recno").Text
    End Sub

End Class
