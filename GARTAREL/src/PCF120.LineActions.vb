' Handles the line-item grid and the print and menu actions of the client document form, with
' every table read going through the DranovikX/sx_ record calls that open a table, position on a
' record, read fields and close again. Editing actions work in two steps: a key or menu item arms
' the grid by setting mGridActive and mFunction, and Enter then runs xDecideWhatToDo on the
' selected row. That row's last grid column supplies the record number (mMovRec) used to reach the
' movement record, and most actions reload the grid through Get_PcfMov_Items afterwards. xOpenProd
' separately fills Grid2 with products whose chosen key starts with the typed prefix.
Imports Apollo.ApolloAPI

Partial Public Class PCF120
    Inherits System.Windows.Forms.Form

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' A document with status "A" is refused before any table is opened.
        If mStatus = "A" Then
            MsgBox("Documento Aberto - não pode ser impresso", MsgBoxStyle.Critical)
        Else
            'Decide whitch Printing Format to use
            DranovikX.XUSE(fPCFCNF2, "SHARE")
            sx_GoTop()
            mReport = Trim(sx_GetString("R_FORM_FCT"))
            sx_Close()

            ' A custom format path that exists prints with format "X". A path that is set but
            ' missing shows a warning and falls back to format "1". An empty path picks the format
            ' from mContrib instead.
            If Trim(mReport) <> "" Then
                If System.IO.File.Exists(mReport) Then
                    xPrintDoc("X", "1", False, True)
                Else
                    MsgBox("Ficheiro do Formato Personalizado não existe:" + vbCrLf + Trim(mReport), MsgBoxStyle.Critical)
                    xPrintDoc("1", "1", False, True)
                End If
            Else
                ' Two specific mContrib values select formats "2" and "3", and only format "2"
                ' passes False as the last argument; every other value uses format "1".
                If Trim(mContrib) = "502884347" Then
                    xPrintDoc("2", "1", False, False)
                ElseIf Trim(mContrib) = "501402926" Then
                    xPrintDoc("3", "1", False, True)
                Else
                    xPrintDoc("1", "1", False, True)

                End If
            End If
        End If
    End Sub

    Private Sub PCFL23_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown 'ESC Esc
        ' Pressing Escape anywhere on the form disposes it instead of hiding it.
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub

    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        ' The Keys.Escape and Keys.Enter values (27 and 13) equal the ASCII codes of those
        ' characters, so comparing them with KeyAscii works.
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If KeyAscii = Keys.Escape Then
            ' Escape disarms a pending action and restores the idle grid look, so a later Enter
            ' does nothing.
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub
        End If
        ' The "/" key opens the context menu at a fixed position, and that test is separate from
        ' the If chain below.
        If e.KeyChar = "/" Then Context120.Show(Me, New Point(550, 300))
        ' Enter only acts when a mode has been armed by V, M, E, Z or one of the menu items.
        If KeyAscii = Keys.Enter Then
            If mGridActive Then
                xDecideWhatToDo()
            End If
        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then
            Dim frmAdd As New PCF122
            frmAdd.ShowDialog()
            ' The grid is reloaded after the add dialog closes, so lines added there show at once.
            Get_PcfMov_Items()
        ElseIf e.KeyChar = "V" Or e.KeyChar = "v" Then
            ' V, M, E and Z all arm the grid in the same way and differ only in the mFunction
            ' text, which must match exactly the strings tested in xDecideWhatToDo.
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            Grid1.Refresh()
            Grid1.Focus()
            mGridActive = True
            mFunction = "View Item"
        ElseIf e.KeyChar = "M" Or e.KeyChar = "m" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            'attempt to fix refresh problem
            Grid1.Refresh()
            Grid1.Focus()
            mGridActive = True
            mFunction = "Modify Item"
        ElseIf e.KeyChar = "E" Or e.KeyChar = "e" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            'attempt to fix refresh problem
            Grid1.Refresh()
            Grid1.Focus()
            mGridActive = True
            mFunction = "Delete Item"
        ElseIf e.KeyChar = "T" Or e.KeyChar = "t" Then
            Dim frmTotals As New PCFL29_Totais
            frmTotals.ShowDialog()
        ElseIf e.KeyChar = "Z" Or e.KeyChar = "z" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            'attempt to fix refresh problem
            Grid1.Refresh()
            Grid1.Focus()
            mGridActive = True
            mFunction = "Memoriza Produto"
        ElseIf e.KeyChar = "N" Or e.KeyChar = "n" Then
            Dim frmNewProd As New PCFPRO_Novo
            frmNewProd.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Runs the armed action on the current grid row, and only while mGridActive is True. It
    ''' disarms the grid before opening any dialog, so each arming serves exactly one action.
    ''' </summary>
    Function xDecideWhatToDo()
        If mGridActive = True Then
            Dim mItemNumber As Object
            Dim mProduct As Object
            Dim mLoc As Object
            Dim mDate As Object
            Dim mCode As String

            ' The last grid column holds the movement record number that sx_Go uses in every
            ' branch below.
            mMovRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            mGridActive = False

            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow

            ' The branches are independent If blocks, but only one can match because mFunction
            ' holds a single value.
            If mFunction = "Serials" Then
                Dim frmSerials As New PCF123_Serial_Numbers
                frmSerials.ShowDialog()
            End If

            If mFunction = "Modify Item" Then
                Dim frmModify As New PCF124_Modify
                frmModify.ShowDialog()
                Get_PcfMov_Items()
            End If
            If mFunction = "View Item" Then
                ' View opens the same form as Modify but does not reload the grid afterwards.
                Dim frmView As New PCF124_Modify
                frmView.ShowDialog()
            End If
            If mFunction = "Delete Item" Then
                Select Case MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Elimina")
                    Case MsgBoxResult.Yes
                        ' The table is opened read-write because the record is deleted here.
                        DranovikX.XUSE(fPCFMOV, "RW")
                        sx_Go(mMovRec)
                        ' Every field is read before sx_Delete because the record cannot be read
                        ' after it is removed. mNumber, mType and mQuant are shared fields and are
                        ' overwritten by this read.
                        mItemNumber = sx_GetString("A_NUMBER")
                        mNumber = sx_GetString("A_NUMBER")
                        mType = sx_GetString("A_DOC_TP")
                        mProduct = Trim(sx_GetString("A_PRODUCT"))
                        mLoc = sx_GetString("A_LOC")
                        mQuant = sx_GetDouble("A_QUANT")
                        mDate = xx_GetDateString("A_DATE")
                        mCode = sx_GetString("A_CABO")

                        sx_Delete()
                        sx_Close()

                        ' The product is updated with the "Del" mode and the deleted line's
                        ' quantity, location and date.
                        xUpdatePro("Del", mProduct, mType, mQuant, mLoc, mDate, 0, "")
                        If mCode = "S" Then
                            MsgBox("Actualiza Stocks no PCFBOB e no PCFCOR ainda não está implementado")
                        End If

                        ' The deletion is logged with the document number and the line's own
                        ' number.
                        xLog("ELIMINADO", "ITEM DOCUMENTO CLIENTE", mNumber, mItemNumber, mProduct, "", "")

                        ' The document totals are recalculated before the grid reload, so the
                        ' reloaded view reflects the removed line.
                        xCalcDocCli(mNumber)
                        Get_PcfMov_Items()
                End Select
            End If

            If mFunction = "Memoriza Produto" Then
                DranovikX.XUSE(fPCFMOV, "SHARE")
                sx_Go(mMovRec)
                Dim pProduct As String = sx_GetString("A_PRODUCT")
                sx_Close()
                ' The product code goes onto the clipboard as text for pasting elsewhere.
                Clipboard.SetDataObject(pProduct)
            End If

            If mFunction = "Print Barras G" Then
                DranovikX.XUSE(fPCFMOV, "SHARE")
                sx_Go(mMovRec)
                Dim mDocCliNumber As Object = sx_GetString("A_NUMBER")
                Dim mDocCliItem As Object = sx_GetString("A_LINHA")
                sx_Close()

                mReport = mPath8 + "CR_PCFL73G.rpt"
                ' The filter selects one line by document number and line field. For example,
                ' A_NUMBER "123" and A_LINHA "2" give {pcfmov.A_NUMBER}='123' and
                ' {pcfmov.A_LINHA}='2'.
                mPrtFilter = "{pcfmov.A_NUMBER}='" & mDocCliNumber & "' and {pcfmov.A_LINHA}='" & mDocCliItem & "'"

                ' The report settings are shared fields filled in before CRPrint is shown modally,
                ' and the wait cursor stays on until it closes.
                mSubRep = ""
                mChangeSeq = False
                mRepName = "Etiquetas"
                Me.Cursor = Cursors.WaitCursor
                Dim frmPrint As New CRPrint
                frmPrint.ShowDialog()
                frmPrint.Dispose()
                Me.Cursor = Cursors.Default
            End If

            If mFunction = "Print Barras P" Then
                DranovikX.XUSE(fPCFMOV, "SHARE")
                sx_Go(mMovRec)
                Dim mDocCliNumber As Object = sx_GetString("A_NUMBER")
                Dim mDocCliItem As Object = sx_GetString("A_LINHA")
                sx_Close()

                ' This branch matches the "Print Barras G" branch above except for the report file
                ' name.
                mReport = mPath8 + "CR_PCFL73.rpt"
                mPrtFilter = "{pcfmov.A_NUMBER}='" & mDocCliNumber & "' and {pcfmov.A_LINHA}='" & mDocCliItem & "'"

                mSubRep = ""
                mChangeSeq = False
                mRepName = "Etiquetas"
                Me.Cursor = Cursors.WaitCursor
                Dim frmPrint As New CRPrint
                frmPrint.ShowDialog()
                frmPrint.Dispose()
                Me.Cursor = Cursors.Default
            End If
        End If

    End Function

    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown
        ' F7, F6 and F5 open their lookup forms modally whether or not the grid is armed.
        If e.KeyValue = Keys.F7 Then
            Dim frmList As New PCFPRO_Lista
            frmList.ShowDialog()
        ElseIf e.KeyValue = Keys.F6 Then
            Dim frmSuppliers As New PCFFOR
            frmSuppliers.ShowDialog()
        ElseIf e.KeyValue = Keys.F5 Then
            Dim frmClients As New NORVALIA
            frmClients.ShowDialog()
        End If
    End Sub

    Function xSetTooltips()
        ' A single ToolTip instance serves all seven controls. The grid tip lists the single-key
        ' shortcuts handled in Grid1_KeyPress.
        Dim tip6 As New System.Windows.Forms.ToolTip
        Dim my_tip6 As Object
        Dim my_tip7 As Object
        Dim my_tip8 As Object
        Dim my_tip9 As Object
        Dim my_tip10 As Object
        Dim my_tip11 As Object
        Dim my_tip12 As Object
        my_tip6 = "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" + vbCrLf + "ou então carregue na tecla direita do rato para ver esse menu. " + vbCrLf + "Opcionalmente pode usar uma das teclas correspondentes às opções" + vbCrLf + "disponíveis: V=Visualiza, A= Adiciona, M=Modifica, E=Elimina," + vbCrLf + "O=Copia Orçamento, T=Totais, Z=Memoriza, N=Novo Produto"
        my_tip7 = "Visualiza o Documento anterior"
        my_tip8 = "Visualiza o Documento seguinte"
        my_tip9 = "Visualiza o cabeçalho do Documento"
        my_tip10 = "Imprime o Documento"
        my_tip11 = "Sai deste ecrã"
        my_tip12 = "Adiciona um novo produto à base de dados"

        tip6.SetToolTip(Grid1, my_tip6)
        tip6.SetToolTip(btnPrev, my_tip7)
        tip6.SetToolTip(btnNext, my_tip8)
        tip6.SetToolTip(btnHeader, my_tip9)
        tip6.SetToolTip(btnPrint, my_tip10)
        tip6.SetToolTip(btnReturn, my_tip11)
        tip6.SetToolTip(btnNewProd, my_tip12)
    End Function

    Private Sub m1Pendentes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The client is located through the NORVALIA1 index. Its record number is stored in
        ' mPointerP2 before the orders form opens, and the table is closed first.
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mCliCode)
        mPointerP2 = sx_RecNo()
        sx_Close()
        Dim frmOrders As New NORVALIA_Encomendas
        frmOrders.ShowDialog()
    End Sub

    Private Sub m1Serial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Serial.Click
        ' The menu item arms the grid for the serial-number dialog, which runs when Enter is
        ' pressed on a row.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Serials"
    End Sub

    ''' <summary>
    ''' This handler arms the grid so that the next Enter prints labels for that row with the "G"
    ''' report.
    ''' </summary>
    Private Sub miLabelG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miLabelG.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Print Barras G"

    End Sub

    Private Sub miLabelP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miLabelP.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Print Barras P"
    End Sub

    ''' <summary>
    ''' Lists the products whose chosen key starts with the typed text. mfilter picks the index and
    ''' field: "Fam" uses PCFPRO1 and P_PRODUCT, "Gen" uses PCFPRO4 and P_REF_GEN, and "Nom" uses
    ''' PCFPRO2 and P_NAME.
    ''' </summary>
    Public Function xOpenProd(ByVal mfilter)
        Dim mLen As Object
        Dim mProduct As Object
        Dim mGroup As Object
        Dim dRow As DataRow

        ' An empty prefix is rejected before DT1 is cleared, so the previous list stays on screen.
        If Trim(sProduct.Text) = "" Then
            MsgBox("Por favor, indique a Família do Produto", MsgBoxStyle.Exclamation)
            sProduct.Focus()
            Exit Function
        End If
        DT1.Clear()

        DranovikX.XUSE(fPCFPRO, "SHARE")

        Select Case mfilter
            Case "Fam"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select
        ' The seek positions the table on the first key at or after the prefix. The loop below
        ' depends on the index order keeping all matching keys next to each other.
        sx_Seek(Trim(sProduct.Text))

        ' The empty-family message only appears when the seek reaches end of file. If the seek
        ' lands on a non-matching record, the loop adds no rows and Grid2 is bound to an empty
        ' table.
        If sx_Eof() = True Then
            sx_Close()
            MsgBox("Não existem produtos para essa família", MsgBoxStyle.Information)
            Exit Function
        End If

        ' Only the first mLen characters of each key are compared. With the prefix "AB", a key of
        ' "AB12" matches, and the first key such as "AC01" stops the scan.
        mLen = Len(Trim(sProduct.Text))
        Select Case mfilter
            Case "Fam"
                mGroup = Mid(sx_GetString("P_PRODUCT"), 1, mLen)
            Case "Gen"
                mGroup = Mid(sx_GetString("P_REF_GEN"), 1, mLen)
            Case "Nom"
                mGroup = Mid(sx_GetString("P_NAME"), 1, mLen)
        End Select


        While (mGroup = Trim(sProduct.Text)) And Not sx_Eof()

            dRow = DT1.NewRow()
            mProduct = sx_GetString("P_PRODUCT")
            mProduct = sx_GetString("P_NAME")
            mProduct = sx_GetDouble("P_VEN1E")
            dRow.Item("Produto") = sx_GetString("P_PRODUCT")
            dRow.Item("Nome") = sx_GetString("P_NAME")
            ' Stock is the initial stock plus the moved quantity; for example, 10 and 5 give 15.
            dRow.Item("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            dRow.Item("Preço1") = sx_GetDouble("P_VEN1E")
            dRow.Item("Preço2") = sx_GetDouble("P_VEN2E")
            dRow.Item("Preço3") = sx_GetDouble("P_VEN3E")
            dRow.Item("Preço4") = sx_GetDouble("P_VEN4E")
            dRow.Item("Preço5") = sx_GetDouble("P_VEN5E")
            dRow.Item("Preço6") = sx_GetDouble("P_VEN6E")
            ' The record number is kept in each row so the product can be reached again later.
            dRow.Item("Recno") = sx_RecNo()
            DT1.Rows.Add(dRow)

            sx_Skip(1)
            ' mGroup is only refreshed when a record exists, and the Eof test in the While
            ' condition ends the loop at end of file.
            If Not sx_Eof() Then
                Select Case mfilter
                    Case "Fam"
                        mGroup = Mid(sx_GetString("P_PRODUCT"), 1, mLen)
                    Case "Gen"
                        mGroup = Mid(sx_GetString("P_REF_GEN"), 1, mLen)
                    Case "Nom"
                        mGroup = Mid(sx_GetString("P_NAME"), 1, mLen)
                End Select
            End If
        End While
        ' The table is closed before binding, and the first row is selected only when at least one
        ' product was found.
        sx_Close()
        Grid2.DataSource = DT1
        Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.Blue
        Grid2.Focus()

        If Grid2.Rows.Count > 0 Then
            Grid2.ActiveRow = Grid2.Rows(0)
            Grid2.Rows(0).Selected = True
        End If
    End Function

End Class
