' Handles keyboard and grid interaction for a screen of item lines and a product lookup. On Grid1,
' some letter keys open other forms straight away. Others, V, M, E and Z, store a pending action
' in mFunction and highlight the grid, and Enter then runs that action through xDecideWhatToDo on
' the current row. xOpenProd fills DT1 with products whose key, chosen by mFilter, starts with the
' text in sProduct. Grid2 lets the user drag selected cells out and records the active row's Recno
' in mRecNo.
Imports System.ComponentModel
Imports Apollo.ApolloAPI

Partial Public Class PCFL23
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Escape cancels a pending action by clearing mGridActive and removing the focus highlight, so
    ''' a later Enter does nothing. Keys not listed below fall through to Exit Sub and change no
    ''' state.
    ''' </summary>
    Private Sub Grid1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Grid1.KeyPress

        Dim nkey As Short
        ' Escape and Enter arrive here as control characters, so their character codes are
        ' compared with the Keys values 27 and 13.
        nkey = Asc(e.KeyChar)
        If nkey = Keys.Escape Then
            mGridActive = False
            Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Me.Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            With Grid1.Styles
                .Focus.BackColor = Color.LightGoldenrodYellow
            End With
            Return
        End If
        If e.KeyChar = "/" Then
            ' The menu opens at fixed form coordinates, not at the current cell.
            L23Context.Show(Me, New Point(550, 300))
        ElseIf nkey = Keys.Enter Then
            ' Enter only acts after V, M, E or Z has set mGridActive; otherwise it is ignored.
            If mGridActive = True Then
                Call xDecideWhatToDo()
            End If
        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then
            Dim myform As New PCFL24
            myform.ShowDialog()
            ' The grid is reloaded after the add dialog closes so new lines show up.
            Call Get_PcfIcl_Items()
        ElseIf e.KeyChar = "V" Or e.KeyChar = "v" Then
            ' V, M, E and Z share this sequence: show the highlight, turn the focus colour green,
            ' focus the grid and store the action text. xDecideWhatToDo compares those texts
            ' exactly, so both places must stay identical.
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            With Grid1.Styles
                .Focus.BackColor = Color.DarkSeaGreen
            End With
            Grid1.Refresh()
            Grid1.Focus()
            mGridActive = True
            mFunction = "View Item"
        ElseIf e.KeyChar = "M" Or e.KeyChar = "m" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            With Grid1.Styles
                .Focus.BackColor = Color.DarkSeaGreen
            End With
            Grid1.Refresh()
            Grid1.Focus()
            mGridActive = True
            mFunction = "Modify Item"
        ElseIf e.KeyChar = "E" Or e.KeyChar = "e" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            With Grid1.Styles
                .Focus.BackColor = Color.DarkSeaGreen
            End With
            Grid1.Refresh()
            Grid1.Focus()
            mGridActive = True
            mFunction = "Delete Item"
        ElseIf e.KeyChar = "T" Or e.KeyChar = "t" Then
            Dim myform As New PCFL29_Totais
            myform.ShowDialog()
        ElseIf e.KeyChar = "Z" Or e.KeyChar = "z" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            With Grid1.Styles
                .Focus.BackColor = Color.DarkSeaGreen
            End With
            Grid1.Refresh()
            Grid1.Focus()
            mGridActive = True
            mFunction = "Memoriza Produto"
        ElseIf e.KeyChar = "N" Or e.KeyChar = "n" Then
            Dim myform As New PCFPRO_Novo
            myform.ShowDialog()
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Reads the record number of the current row from the last grid column, then runs whichever
    ''' action mFunction names. The highlight is reset, but mGridActive stays True, so another Enter
    ''' repeats the same action on whatever row is current.
    ''' </summary>
    Public Function xDecideWhatToDo()


        If mGridActive = True Then
            mIclRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            With Grid1.Styles
                .Focus.BackColor = Color.LightGoldenrodYellow
            End With
            '--------------------------------------------------------
            If mFunction = "Modify Item" Then
                Dim myform As New PCFL25_Modify
                myform.ShowDialog()
                Call Get_PcfIcl_Items()
                '--------------------------------------------------------
            End If
            ' View opens the same form as Modify, but the grid is not reloaded afterwards.
            If mFunction = "View Item" Then
                Dim myform As New PCFL25_Modify
                myform.ShowDialog()

            End If
            '--------------------------------------------------------
            If mFunction = "Delete Item" Then
                'I_NUMBER, I_LINE, I_PRODUCT
                Dim MsgBoxAnswer
                MsgBoxAnswer = MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Elimina")
                ' Only a Yes answer deletes; any other answer leaves the record untouched.
                If MsgBoxAnswer = MsgBoxResult.Yes Then
                    ' The table is opened "RW" for the delete. I_NUMBER is read before sx_Delete
                    ' because the record is gone afterwards. That number is then used to
                    ' recalculate through xCalcEncCli before the grid is reloaded.
                    Call XUSE(fPCFICL, "RW")
                    sx_Go(mIclRec)
                    mNumber = sx_GetString("I_NUMBER")
                    sx_Delete()
                    sx_Close()

                    Call xCalcEncCli(mNumber)
                    Call Get_PcfIcl_Items()
                End If
            End If
            '--------------------------------------------------------
            If mFunction = "Memoriza Produto" Then
                ' Opened "SHARE" because this only reads. The line's product code is copied to the
                ' clipboard after the table is closed.
                Call XUSE(fPCFICL, "SHARE")
                sx_Go(mIclRec)
                Dim cMyValue As String = ""
                cMyValue = sx_GetString("I_PRODUCT")
                sx_Close()
                System.Windows.Forms.Clipboard.SetDataObject(cMyValue)
            End If
        End If
        '--------------------------------------------------------------
        '--------------------------------------------------------------
    End Function

    ''' <summary>
    ''' F7, F6 and F5 are handled in KeyDown because function keys do not raise KeyPress.
    ''' </summary>
    Private Sub Grid1_KeyDown(sender As Object, e As KeyEventArgs) Handles Grid1.KeyDown

        If e.KeyValue = Keys.F7 Then
            Dim myform As New PCFPRO_Lista
            myform.ShowDialog()
        ElseIf e.KeyValue = Keys.F6 Then
            Dim myform As New PCFFOR
            myform.ShowDialog()
        ElseIf e.KeyValue = Keys.F5 Then
            Dim myform As New NORVALIA
            myform.ShowDialog()
        End If
    End Sub

    Public Function xSetTooltips()

        Dim LMSG1, LMSG2, LMSG3, LMSG4, LMSG5, LMSG6, LMSG7

        ' The Grid1 tooltip lists the letter shortcuts for the grid.
        LMSG1 = "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" +
vbCrLf + "ou então carregue na tecla direita do rato para ver esse menu. " +
vbCrLf + "Opcionalmente pode usar uma das teclas correspondentes às opções" +
vbCrLf + "disponíveis: V=Visualiza, A= Adiciona, M=Modifica, E=Elimina," +
vbCrLf + "O=Copia Orçamento, T=Totais, Z=Memoriza, N=Novo Produto"

        LMSG2 = "Visualiza a encomenda anterior"
        LMSG3 = "Visualiza a encomenda seguinte"
        LMSG4 = "Adiciona um novo item"
        LMSG5 = "Visualiza o cabeçalho da encomenda"
        LMSG6 = "Imprime a encomenda"
        LMSG7 = "Sai deste ecrã"
        '---------------------------------------------------------------
        ToolTip1.SetToolTip(Me.Grid1, LMSG1)
        ToolTip1.SetToolTip(Me.btnPrev, LMSG2)
        ToolTip1.SetToolTip(Me.btnNext, LMSG3)
        ToolTip1.SetToolTip(Me.btnAdd, LMSG4)
        ToolTip1.SetToolTip(Me.btnHeader, LMSG5)
        ToolTip1.SetToolTip(Me.btnPrint, LMSG6)
        ToolTip1.SetToolTip(Me.btnReturn, LMSG7)
    End Function
    ''' <summary>
    ''' Lists every product whose key starts with the trimmed sProduct text into DT1, then binds DT1
    ''' to Grid2. Empty input stops before DT1 is cleared, so the previous list stays visible.
    ''' </summary>
    Public Function xOpenProd()
        Dim nRecno, mStartKey, nSize
        Dim oProduct As DataRow


        If Trim(Me.sProduct.Text) = "" Then
            MsgBox("Por favor, indique a Família do Produto", MsgBoxStyle.Exclamation)
            Me.sProduct.Focus()
            Exit Function
        End If
        DT1.Clear()
        XUSE(fPCFPRO, "SHARE")
        ' mFilter picks the index used for both the seek and the prefix test. If mFilter matches
        ' none of these cases, no order is set and mControlField is not refreshed.
        Select Case mFilter
            Case "Fam"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select

        sx_Seek(Trim(Me.sProduct.Text))

        ' A -1 from sx_Eof after the seek is treated as no match; the table is closed before the
        ' message is shown.
        If sx_Eof() = -1 Then
            sx_Close()
            MsgBox("Não existem produtos para essa família", MsgBoxStyle.Information)
            Exit Function
        End If
        ' Prefix length for the match. For example, input "AB12" gives 4, so a P_PRODUCT of
        ' "AB1234" yields "AB12" and is kept, while "AB13..." ends the scan.
        mStartKey = Len(Trim(Me.sProduct.Text))

        Select Case mFilter
            Case "Fam"
                mControlField = Mid(sx_GetString("P_PRODUCT"), 1, mStartKey)
            Case "Gen"
                mControlField = Mid(sx_GetString("P_REF_GEN"), 1, mStartKey)
            Case "Nom"
                mControlField = Mid(sx_GetString("P_NAME"), 1, mStartKey)
        End Select

        ' Relies on index order: after the seek, matching records are contiguous, so the first
        ' record with a different prefix ends the loop.
        Do While ((mControlField = Trim(Me.sProduct.Text)) And (Not sx_Eof()))

            oProduct = DT1.NewRow
            Dim mProduct As String = sx_GetString("P_PRODUCT")
            Dim mName As String = sx_GetString("P_NAME")
            Dim mPrice5 As Double = sx_GetDouble("P_VEN1E")
            oProduct("Produto") = sx_GetString("P_PRODUCT")
            oProduct("Nome") = sx_GetString("P_NAME")
            ' The Stock column is the sum of P_STK_INI and P_STK_QUA.
            oProduct("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            oProduct("Preço1") = sx_GetDouble("P_VEN1E")
            oProduct("Preço2") = sx_GetDouble("P_VEN2E")
            oProduct("Preço3") = sx_GetDouble("P_VEN3E")
            oProduct("Preço4") = sx_GetDouble("P_VEN4E")
            oProduct("Preço5") = sx_GetDouble("P_VEN5E")
            oProduct("Preço6") = sx_GetDouble("P_VEN6E")
            ' The record number lets a Grid2 row be mapped back to its table record;
            ' Grid2_SelectionDrag reads it into mRecNo.
            oProduct("Recno") = sx_RecNo()
            DT1.Rows.Add(oProduct)
            sx_Skip(1)
            ' mControlField is only refreshed while not at end; at end the loop stops through the
            ' sx_Eof test.
            If Not sx_Eof() Then
                Select Case mFilter
                    Case "Fam"
                        mControlField = Mid(sx_GetString("P_PRODUCT"), 1, mStartKey)
                    Case "Gen"
                        mControlField = Mid(sx_GetString("P_REF_GEN"), 1, mStartKey)
                    Case "Nom"
                        mControlField = Mid(sx_GetString("P_NAME"), 1, mStartKey)
                End Select
            End If
        Loop

        sx_Close()

        Me.Grid2.DataSource = DT1
        Me.Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue
        Me.Grid2.Focus()
        ' The first row is activated and selected so the keyboard works on the list at once.
        If Grid2.Rows.Count > 0 Then
            Grid2.ActiveRow = Grid2.Rows(0)
            Grid2.Rows(0).Selected = True
        End If

    End Function

    Private Sub Grid2_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid2.InitializeLayout
        ' ExtendedAutoDrag lets a row selection start a drag, which raises SelectionDrag.
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.ExtendedAutoDrag
    End Sub

    Private Sub Grid2_SelectionDrag(sender As Object, e As CancelEventArgs) Handles Grid2.SelectionDrag
        ' DoDragDrop blocks until the drop completes, so mRecNo is set only after the drag ends,
        ' from the Recno cell text of the active row.
        Grid2.DoDragDrop(Grid2.Selected.Cells, DragDropEffects.Copy)
        Dim nRow As Integer = Grid2.ActiveRow.Index
        mRecNo = Grid2.Rows(nRow).Cells("Recno").Text
    End Sub
End Class
