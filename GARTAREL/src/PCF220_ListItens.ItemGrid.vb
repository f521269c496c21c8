' Shows one supplier document's header and item lines in a grid, lets the user step to
' neighbouring documents, and acts on the selected line (serial numbers, deletion, copying the
' product code). Get_PcfMov_Items reads the header at record number mPointer1, fills the VAT rate
' list, loads the document's lines into Grid1, recalculates totals and locks editing for documents
' dated before the closing date. The Next and Prev buttons move mPointer1 and then reload the grid
' and the pending list. Database access opens a table with XUSE and closes it with sx_Close, and
' the methods pass data through form-level fields such as mNumber, mForCode, mType and mMovRec.
Option Strict Off
Option Explicit On
Imports Apollo.ApolloAPI
Imports Dranovik
Imports DranovikX


Partial Public Class PCF220_ListItens
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The steps must run in this order: header fields, VAT list, grid lines, totals, then the lock
    ''' that depends on the closing date.
    ''' </summary>
    Private Sub Get_PcfMov_Items()

        Dim I As Integer
        Dim sLine As String
        Dim X As Object,
            oX As Object,
            vAssinat As Object
        Dim vDesct,
            vDesct2,
            vDesct3,
            vDesct4 As Object

        ' A zero pointer means no document is selected, so the form is left as it is.
        If mPointer1 = 0 Then
            Exit Sub
        End If
        XUSE(fPCFENT, "SHARE")
        sx_Go(mPointer1)
        ' These header values are kept in form-level fields because the delete path, btnReturn and
        ' the totals routines read them later.
        mNumber = sx_GetString("F_NUMBER")
        mForCode = sx_GetString("F_CLIENT")
        mForName = sx_GetString("F_NAME")
        mStatus = sx_GetString("F_STATUS")
        mType = sx_GetString("F_TYPE")
        mStockTp = sx_GetString("F_STOCK_TP")
        mInvDt = xx_GetDateString("F_INV_DT")
        X = sx_GetDouble("F_TOTLIQ")
        mMoeda = sx_GetString("F_MOEDA")
        mRound = sx_GetInteger("F_ROUND")
        mCambio = sx_GetDouble("F_CAMBIO")
        mVend = sx_GetString("F_VEND")
        sx_Close()
        sTaxaIva.AllHeaderCaptions = "Taxas de IVA"
        sTaxaIva.MaxVisible = 4
        ' Four VAT rates per country. For Portugal the top rate is 21 when the invoice date falls
        ' in the half-open range from mIva6Changed to mIva7Changed, and 23 otherwise. The default
        ' shown is the top rate for Portugal, the third for SPA and MAD, and 0 for any other
        ' country.
        Dim aIvaLoop(3) As String
        If mUserCountry = "POR" Then
            If (DateValue(mInvDt) >= mIva6Changed And DateValue(mInvDt) < mIva7Changed) Then
                aIvaLoop(0) = 0 : aIvaLoop(1) = 6 : aIvaLoop(2) = 13 : aIvaLoop(3) = 21
            Else
                aIvaLoop(0) = 0 : aIvaLoop(1) = 6 : aIvaLoop(2) = 13 : aIvaLoop(3) = 23
            End If
            sTaxaIva.EditText = aIvaLoop(3)
        ElseIf mUserCountry = "SPA" Then
            aIvaLoop(0) = 0 : aIvaLoop(1) = 7 : aIvaLoop(2) = 16 : aIvaLoop(3) = 20
            sTaxaIva.EditText = aIvaLoop(2)
        ElseIf mUserCountry = "MAD" Then
            aIvaLoop(0) = 0 : aIvaLoop(1) = 5 : aIvaLoop(2) = 13 : aIvaLoop(3) = 0
            sTaxaIva.EditText = aIvaLoop(2)
        Else
            aIvaLoop(0) = 0 : aIvaLoop(1) = 0 : aIvaLoop(2) = 0 : aIvaLoop(3) = 0
            sTaxaIva.EditText = aIvaLoop(0)
        End If
        ' X is reused as the loop index here. Row X of the list gets rate X, giving four rows.
        For X = 0 To 3
            sTaxaIva.AddRow()
            sTaxaIva.ItemText(X, 0) = aIvaLoop(X)
        Next
        mLoadingGrid = True
        xDefineDocName(mType)
        NicePanel2.HeaderText = mDocName & " " & Trim(mNumber) & " - " & Trim(mForName)
        ' Keeping one row leaves only the header row, so the previous document's lines are cleared
        ' before a reload after navigation.
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False
        Grid1.ContextMenu = Context220

        XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV1"))
        ' Lines are keyed by "1" + client code + document number under PCFMOV1. The loop reads
        ' consecutive records until any key part changes or the table ends, so only this
        ' document's lines are shown.
        sx_Seek("1" & mForCode & mNumber)
        While sx_GetString("A_TYPE") = "1" And
            sx_GetString("A_CLIENT") = mForCode And
            sx_GetString("A_NUMBER") = mNumber And
            sx_Eof = 0
            ' This is the gross line value before discounts, for example 3 × 12.50 = 37.50.
            X = sx_GetDouble("A_QUANT") * sx_GetDouble("A_UNIT")
            vDesct = sx_GetDouble("A_DESCT")
            vDesct2 = sx_GetDouble("A_DESCT2")
            vDesct3 = sx_GetDouble("A_DESCT3")
            vDesct4 = sx_GetDouble("A_DESCT4")
            Dim sDescts As String = ""
            If vDesct <> 0 Then sDescts = Trim(Format(vDesct, "#0.0"))
            If vDesct2 <> 0 Then sDescts = sDescts & "+" & Trim(Format(vDesct2, "#0.0"))
            If vDesct3 <> 0 Then sDescts = sDescts & "+" & Trim(Format(vDesct3, "#0.0"))
            If vDesct4 <> 0 Then sDescts = sDescts & "+" & Trim(Format(vDesct4, "#0.0"))
            If Mid(sDescts, 1, 1) = "+" Then sDescts = Mid(sDescts, 2)
            ' Rows are tab-separated. The leading tab fills column 0, followed by line, product,
            ' description, quantity, unit price, discounts and value. The record number goes in
            ' the last column, which xDecideWhatToDo reads back into mMovRec.
            sLine = Chr(9)
            sLine = sLine & sx_GetString("A_LINHA") & Chr(9)
            sLine = sLine & sx_GetString("A_PRODUCT") & Chr(9)
            sLine = sLine & sx_GetString("A_DESC_1") & Chr(9)
            sLine = sLine & Format(sx_GetDouble("A_QUANT"), "###,##0") & Chr(9)
            ' When mDec is 5 the unit price shows five decimals; any other value shows two.
            If mDec = 5 Then
                sLine = sLine & Format(sx_GetDouble("A_UNIT"), "###,##0.00000") & Chr(9)
            Else
                sLine = sLine & Format(sx_GetDouble("A_UNIT"), "##,###,##0.00") & Chr(9)
            End If
            sLine = sLine & sDescts & Chr(9)
            sLine = sLine & Format(X, "###,##0.00") & Chr(9)
            sLine = sLine & sx_RecNo()
            Grid1.AddItem(sLine)
            sx_Skip(1)
            I = I + 1
        End While
        sx_Close()
        sLine = ""

        Grid1.Refresh()
        mLoadingGrid = False
        ' Totals are recalculated only after all lines are in the grid.
        xCalcDocForn(mNumber)
        XUSE(fPCFCNF, "SHARE")
        sx_GoTop()
        ' The closing date comes from the first record of the config table. Documents dated before
        ' it have Add, context items 0, 2 and 3, and drag-and-drop disabled.
        oX = CDate(xx_GetDateString("R_FOR_CLO"))
        sx_Close()
        If mInvDt < oX Then
            btnAdd.Enabled = False
            Context220.MenuItems(0).Enabled = False
            Context220.MenuItems(2).Enabled = False
            Context220.MenuItems(3).Enabled = False
            Grid1.AllowDrop = False
        Else
            btnAdd.Enabled = True
            Context220.MenuItems(0).Enabled = True
            Context220.MenuItems(2).Enabled = True
            Context220.MenuItems(3).Enabled = True
            Grid1.AllowDrop = True
        End If
        ' Highlighting and focus are applied only when at least one data line was loaded. A Tab
        ' keystroke is then sent to the focused grid.
        If Grid1.Rows.Count > 1 Then
            Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            Grid1.Focus()
            SendKeys.Send("{TAB}")
            vAssinat = Grid1.GetData(1, Grid1.Cols.Count - 1)
        End If
        ' Selecting column 3 and then column 2 leaves the cursor on the product column of the top
        ' visible row.
        Grid1.Row = Grid1.TopRow
        Grid1.Select(Grid1.Row, 3)
        Grid1.Select(Grid1.Row, 2)

    End Sub

    ''' <summary>
    ''' A double-click runs whatever action mFunction currently names on the selected line.
    ''' </summary>
    Private Sub Grid1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles Grid1.DoubleClick
        xDecideWhatToDo()
    End Sub

    Private Sub btnReturn_Click(
                                                          ByVal sender As System.Object,
                                                          ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Totals are recalculated before leaving. The invoice is posted when InStr finds mDocTp in
        ' "FCD", which means types F, C or D. An empty mDocTp also makes InStr return 1, so it is
        ' posted too.
        xCalcDocForn(mNumber)
        If InStr("FCD", mDocTp) > 0 Then
            xLançaFaturaFornecedor(mForCode, mNumber)
        End If
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' mSeq picks the index (1, 2 or 3) that sets the order in which documents are walked; any
    ''' other value leaves the table's current order. At the end of the table a message is shown and
    ''' the current document stays loaded. Otherwise mPointer1 takes the next record number and the
    ''' view reloads.
    ''' </summary>
    Private Sub btnNext_Click(
                                                          ByVal sender As System.Object,
                                                          ByVal e As System.EventArgs) Handles btnNext.Click
        XUSE(fPCFENT, "SHARE")
        Select Case mSeq
            Case 1 : sx_SetOrder(sx_TagArea("PCFENT3"))
            Case 2 : sx_SetOrder(sx_TagArea("PCFENT6"))
            Case 3 : sx_SetOrder(sx_TagArea("PCFENT2"))
        End Select
        sx_Go(mPointer1)
        sx_Skip(1)
        If sx_Eof <> 0 Then
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            sx_Close()
            Exit Sub
        End If
        Dim oT = sx_RecNo()
        mPointer1 = sx_RecNo()

        sx_Close()
        Get_PcfMov_Items()
        xLoadPendentes()
    End Sub

    ''' <summary>
    ''' Mirrors btnNext_Click, moving one record back and stopping at the start of the table.
    ''' </summary>
    Private Sub btnPrev_Click(
                                                          ByVal sender As System.Object,
                                                          ByVal e As System.EventArgs) Handles btnPrev.Click
        XUSE(fPCFENT, "SHARE")
        Select Case mSeq
            Case 1 : sx_SetOrder(sx_TagArea("PCFENT3"))
            Case 2 : sx_SetOrder(sx_TagArea("PCFENT6"))
            Case 3 : sx_SetOrder(sx_TagArea("PCFENT2"))
        End Select
        sx_Go(mPointer1)
        sx_Skip(-1)
        If sx_Bof <> 0 Then
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
            sx_Close()
            Exit Sub
        End If
        Dim oT = sx_RecNo()
        mPointer1 = sx_RecNo()

        sx_Close()
        Get_PcfMov_Items()
        xLoadPendentes()
    End Sub

    Private Sub btnHeader_Click(
                                                          ByVal sender As System.Object,
                                                          ByVal e As System.EventArgs) Handles btnHeader.Click
        Me.Hide()
        Dim frm212 As PCF212_FctHdr_Mod = New PCF212_FctHdr_Mod
        frm212.ShowDialog()

    End Sub

    ''' <summary>
    ''' Escape disposes the form without the total recalculation and posting that btnReturn does.
    ''' </summary>
    Private Sub PCF220_ListItens_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub

    ''' <summary>
    ''' Acts only while mGridActive is set. The selected row's record number goes into mMovRec,
    ''' which the serial-number form opened below can read.
    ''' </summary>
    Public Function xDecideWhatToDo()

        If mGridActive = True Then
            mMovRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            If mFunction = "Serials" Then
                Dim frm123 As PCF123_Serial_Numbers = New PCF123_Serial_Numbers
                frm123.ShowDialog()
            End If
            If mFunction = "Delete Item" Then
                If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Elimina") = MsgBoxResult.Yes Then
                    ' The line's fields are read before sx_Delete because the record cannot be
                    ' read afterwards. Stock is then reversed with xUpdatePro, passing "3" for
                    ' type C documents and "0" otherwise.
                    XUSE(fPCFMOV, "RW")
                    sx_Go(mMovRec)
                    mNumber = sx_GetString("A_NUMBER")
                    mType = sx_GetString("A_DOC_TP")
                    Dim oProd = Trim(sx_GetString("A_PRODUCT"))
                    Dim oLoc = sx_GetString("A_LOC")
                    mQuant = sx_GetDouble("A_QUANT")
                    Dim oDate = xx_GetDateString("A_DATE")
                    Dim sCabo As String = sx_GetString("A_CABO")
                    mEncNum = sx_GetString("A_ENCNUM")
                    mEncLin = sx_GetString("A_ENCLIN")
                    sx_Delete()
                    sx_Close()
                    xUpdatePro("Del", oProd, IIf(mType = "C", "3", "0"), mQuant, oLoc, oDate, 0, "") ' as the line's purchase moved it
                    If sCabo = "S" Then MsgBox("Actualiza Stocks no PCFBOB e no PCFCOR ainda não está implementado")
                    '+ Update the delivered quantity on the POR, despite status
                    XUSE(fPCFEIT, "RW")
                    sx_SetOrder(sx_TagArea("PCFEIT5"))
                    ' The order line is found by order number + order line + trimmed product. Its
                    ' delivered quantity is reduced by the deleted quantity and its status is
                    ' recomputed. For example, 10 ordered and 10 delivered, after deleting 4,
                    ' becomes 6 delivered with status "A".
                    sx_Seek(mEncNum & mEncLin + oProd)
                    If sx_Eof = 0 Then
                        Dim oQEntr = sx_GetDouble("I_ENTREGUE")
                        sx_PutDouble("I_ENTREGUE", oQEntr - mQuant)
                        If sx_GetDouble("I_ENTREGUE") >= sx_GetDouble("I_QUANT") Then
                            sx_PutString("I_STATUS", "C")
                        Else
                            sx_PutString("I_STATUS", "A")
                        End If
                        sx_Commit()
                    End If
                    sx_Close()
                    ' Order totals are recalculated only when the line was linked to an order.
                    ' After that come document totals, cost distribution and a full reload.
                    If Trim(mEncNum) <> "" Then xCalcEncFor(mEncNum)
                    xCalcDocForn(mNumber)
                    xDistribuiCustos()
                    Get_PcfMov_Items()
                    xLoadPendentes()
                End If
            End If
            If mFunction = "Memoriza Produto" Then
                XUSE(fPCFMOV, "SHARE")
                sx_Go(mMovRec)
                ' The product code is copied untrimmed, so any padding read from the field goes to
                ' the clipboard as well.
                Dim s As String = sx_GetString("A_PRODUCT")
                sx_Close()
                Clipboard.SetDataObject(s)
            End If
        End If
    End Function

End Class
