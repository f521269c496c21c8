' Handles the supplier list form's menu, toolbar, scrollbar and radio-button actions, and most
' actions take two steps. A menu or toolbar choice stores an action name in Dranovik1.mFunction,
' sets Dranovik1.mGridActive and paints the grid's focus cell green with a solid rectangle. A
' later double-click on Grid2 then runs xDecideWhatToDo, which takes the clicked row's last-column
' value and opens the dialog for that action. Sort order (mSeqP), filter (mFilter) and search
' index (mFindInd) are also kept on Dranovik1, and most handlers call Show_Data right after
' changing them. The vertical scrollbar positions a CodeBase index directly to preview a record
' while the thumb moves.
Option Explicit On
Imports VB = Microsoft.VisualBasic

Partial Public Class PCFFOR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the pending action chosen from a menu or toolbar against the row under the cursor. It
    ''' returns True at once when no action is armed (mGridActive False), so a plain double-click
    ''' does nothing more. It returns True on every path, and only the "View" branch reloads the
    ''' grid afterwards.
    ''' </summary>
    Private Function xDecideWhatToDo()
        If Dranovik1.mGridActive = False Then Return True
        Dim mPointer As Double
        ' The value in the row's last column is stored in mPointerP2 so later steps can reach the
        ' same record. For example, if that cell holds 17, mPointerP2 becomes 17 and the
        ' "Memorize" branch calls sx_Go(17).
        mPointer = Grid2.GetData(Grid2.Row, Grid2.Cols.Count - 1)
        Dranovik1.mPointerP2 = mPointer
        ' Undoes the green armed styling set by the menu handlers: no focus rectangle, no
        ' highlight, pale yellow focus colour and a hidden cursor. The grid then looks idle while
        ' the dialog is open.
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid2.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        Grid2.ShowCursor = False

        ' Only "View" sets this, so the grid is reloaded after the supplier card closes; the other
        ' dialogs leave the grid as it was.
        Dim mRefresh As Object : mRefresh = False
        Select Case Dranovik1.mFunction
            Case "View"
                Dim mfForn As New PCFFOR_Ficha_Fornecedor
                mfForn.ShowDialog()
                mRefresh = True
            Case "Descontos"
                ' mCallFrom and mSubFunction are set to "F" before ShowDialog, so the values are
                ' already in Dranovik1 when the discount dialog opens.
                Dranovik1.mCallFrom = "F" : Dranovik1.mSubFunction = "F"
                Dim mfDescs As New PCFTAB_Descontos
                mfDescs.ShowDialog()
            Case "Orders"
                Dim mfEnc As New PCFFOR_Encomendas
                mfEnc.ShowDialog()
            Case "Invoices"
                Dim mfFact As New PCFFOR_Faturas
                mfFact.ShowDialog()
            Case "Transactions"
                Dim mfTrans As New PCFFOR_Transacções
                mfTrans.ShowDialog()
            Case "Print"
                MsgBox("Imprime Ficha de Fornecedor ainda não está implementado")
            Case "Generic"
            Case "Account"
                ' "Account" and "Diversos" open the same current-account dialog and differ only in
                ' mTipoConta: "F" here and "D" under "Diversos".
                Dranovik1.mTipoConta = "F"
                Dim mCC As New PCFFOR_Conta_Corrente
                mCC.ShowDialog()
            Case "Diversos"
                Dranovik1.mTipoConta = "D"
                Dim mCC As New PCFFOR_Conta_Corrente
                mCC.ShowDialog()
            Case "Memo"
                MsgBox("Memos/Avisos ainda não está implementado")
            Case "Docs"
                ' As with the other shared dialogs below, mCallFrom is set to "F" before the
                ' dialog is shown.
                Dranovik1.mCallFrom = "F"
                Dim mSLD As New PCFSYS_List_Documents
                mSLD.ShowDialog()
            Case "Activities"
                Dranovik1.mCallFrom = "F"
                Dim mfAct As New NORVALIA_Activities_List
                mfAct.ShowDialog()
            Case "Address"
                Dranovik1.mCallFrom = "F"
                Dim mAddr As New NORVALIA_Address
                mAddr.ShowDialog()
            Case "Memorize"
                ' Opens the file named by fPCFFOR with "RW", moves to the record held in
                ' mPointerP2, reads F_SUPPLIER and closes the file before the clipboard is
                ' touched, so the file is open only for this one read.
                DranovikX.XUSE(Dranovik1.fPCFFOR, "RW")
                Apollo.ApolloAPI.sx_Go(Dranovik1.mPointerP2)
                Dim mSupplierCode As String
                mSupplierCode = Apollo.ApolloAPI.sx_GetString("F_SUPPLIER")
                Apollo.ApolloAPI.sx_Close()
                Clipboard.SetDataObject(mSupplierCode$)
                ' xLang is given the message in four forms (Portuguese, English, Spanish and a
                ' placeholder), and its result goes into the shared mMsg before being shown.
                Dranovik1.mMsg = Dranovik1.xLang("Código de Fornecedor copiado para o Clibboard", "Supplier Code copied to clipboard", "Codigo de Provedor copiado para el clipboard", "???")
                MsgBox(Dranovik1.mMsg, MsgBoxStyle.Information)
            Case Else
                ' Any mFunction value not listed above shows the value followed by a "not defined"
                ' text chosen through xLang.
                MsgBox(Dranovik1.mFunction & Dranovik1.xLang(" não definida", " not defined", "no esta definida", "???"))
        End Select
        If mRefresh Then Show_Data()
        Return True
    End Function

    Private Sub PCFFOR_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles MyBase.KeyDown
        ' Escape clears the shared filter before disposing the form, so a filter set on this form
        ' is not left in Dranovik1.
        If e.KeyCode = Keys.Escape Then
            Dranovik1.mFilter = ""
            Dispose()
        End If
    End Sub
    ''' <summary>
    ''' The double-click is the second step of every armed action; with nothing armed,
    ''' xDecideWhatToDo returns at once.
    ''' </summary>
    Private Sub Grid2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.DoubleClick
        xDecideWhatToDo()
    End Sub
    ''' <summary>
    ''' Previews the supplier at the thumb position without reloading the grid. The thumb value is
    ''' divided by 91 and rounded to two places, and the result goes to d4positionSet as a position
    ''' within the selected tag's order. For example, NewValue 45 gives 45 / 91 = 0.4945, rounded to
    ''' 0.49.
    ''' </summary>
    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) _
    Handles VScroll1.Scroll
        Dim mPointer As Object
        mPointer = e.NewValue
        mPointer = Dranovik1.Round(e.NewValue / 91, 2)
        ' A CodeBase session and the data file are opened on every scroll event and released by
        ' code4initUndo at the end, so nothing stays open between events.
        cb = CodeBase.code4init()
        db = CodeBase.d4open(cb, Dranovik1.fPCFFOR)
        ' The tag follows the current sort order: mSeqP values 1, 2 and 3 select PCFFOR1, PCFFOR2
        ' and PCFFOR3. Any other value leaves Tag as it was.
        Select Case Dranovik1.mSeqP
            Case 1
                Tag = CodeBase.d4tag(db, "PCFFOR1")
            Case 2
                Tag = CodeBase.d4tag(db, "PCFFOR2")
            Case 3
                Tag = CodeBase.d4tag(db, "PCFFOR3")
        End Select
        CodeBase.d4tagSelect(db, Tag)
        rc = CodeBase.d4positionSet(db, mPointer)
        ' The record number reached here is kept in mPointerP1; the sort-order menu items reset
        ' this value to 0.
        Dranovik1.mPointerP1 = CodeBase.d4recNo(db)
        ' The tooltip shows the key of the active order plus the trimmed name, on two lines joined
        ' by CR LF. Order 1 shows code and name, order 2 shows the name alone, and order 3 shows
        ' F_SIN and name.
        Select Case Dranovik1.mSeqP
            Case 1
                Dim mf1, mf2 As Object
                mf1 = CodeBase.f4str(CodeBase.d4field(db, "F_SUPPLIER"))
                mf2 = CodeBase.f4str(CodeBase.d4field(db, "F_NAME"))
                ToolTip1.SetToolTip(VScroll1, mf1 & VB.Chr(13) & VB.Chr(10) & Trim(mf2))
            Case 2
                Dim mf1 As Object
                mf1 = CodeBase.f4str(CodeBase.d4field(db, "F_NAME"))
                ToolTip1.SetToolTip(VScroll1, Trim(mf1))
            Case 3
                Dim mf1, mf2 As Object
                mf1 = CodeBase.f4str(CodeBase.d4field(db, "F_SIN"))
                mf2 = CodeBase.f4str(CodeBase.d4field(db, "F_NAME"))
                ToolTip1.SetToolTip(VScroll1, mf1 & VB.Chr(13) & VB.Chr(10) & Trim(mf2))
        End Select
        rc = CodeBase.code4initUndo(cb)
        ' Set last, after the CodeBase session has been released, to record that a scroll has
        ' taken place.
        mAfterScroll = True
    End Sub
    ''' <summary>
    ''' The grid is reloaded only on mouse release, so while the thumb is dragged only the tooltip
    ''' and mPointerP1 change.
    ''' </summary>
    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        Show_Data()
    End Sub
    ''' <summary>
    ''' Arms the "Docs" action. The green highlight with a solid focus rectangle marks the grid as
    ''' waiting for a double-click, and xDecideWhatToDo removes it. The handlers below follow the
    ''' same pattern, each with its own mFunction value.
    ''' </summary>
    Private Sub miArquivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miArquivo.Click, ArquivoElectrónicoToolStripMenuItem.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mFunction = "Docs" : Dranovik1.mGridActive = True
    End Sub
    ''' <summary>
    ''' Switches to order 1 and resets mPointerP1 to 0 before Show_Data; the rbCod button sets the
    ''' same order but keeps mPointerP1.
    ''' </summary>
    Private Sub miSeqFor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqFor.Click, CódigoDeFornecedorToolStripMenuItem1.Click
        Dranovik1.mSeqP = 1
        Dranovik1.mPointerP1 = 0
        Show_Data()
    End Sub
    Private Sub miSeqNome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqNome.Click, NomeToolStripMenuItem1.Click
        Dranovik1.mSeqP = 2
        Dranovik1.mPointerP1 = 0
        Show_Data()
    End Sub
    ''' <summary>
    ''' Arms "Account", the current account opened with mTipoConta "F".
    ''' </summary>
    Private Sub miStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miStatus.Click, SituaçãoContaCorrenteToolStripMenuItem.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mFunction = "Account" : Dranovik1.mGridActive = True
    End Sub
    Private Sub miActivities_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miActivities.Click, ActividadesCRMToolStripMenuItem.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mFunction = "Activities" : Dranovik1.mGridActive = True
    End Sub
    Private Sub miAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAddress.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mFunction = "Address" : Dranovik1.mGridActive = True
    End Sub
    ''' <summary>
    ''' Arms "Memorize", which copies the chosen row's F_SUPPLIER value to the clipboard on the next
    ''' double-click.
    ''' </summary>
    Private Sub miMem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMem.Click, MemorizaCódigoToolStripMenuItem.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mFunction = "Memorize" : Dranovik1.mGridActive = True
    End Sub
    ''' <summary>
    ''' mFindInd has to be set before xPesquisa, because the search dialog opens inside that call
    ''' right away. The three find items set "Cod", "Nom" and "Cont".
    ''' </summary>
    Private Sub miFindCod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindCod.Click, CódigoDeFornecedorToolStripMenuItem.Click
        Dranovik1.mFindInd = "Cod"
        xPesquisa()
    End Sub
    Private Sub miFindName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindName.Click, NomeToolStripMenuItem.Click
        Dranovik1.mFindInd = "Nom"
        xPesquisa()
    End Sub
    Private Sub miFindContrib_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindContrib.Click, NúmeroDeContribuinteToolStripMenuItem.Click
        Dranovik1.mFindInd = "Cont"
        xPesquisa()
    End Sub
    Private Sub miDescobre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDescobre.Click, DescobreParteDoNomeToolStripMenuItem.Click
        xDescobre()
    End Sub
    ''' <summary>
    ''' Opens the search dialog modally with mCallFrom "F" and calls Show_Data only after the dialog
    ''' closes; callers set mFindInd first. It always returns True.
    ''' </summary>
    Public Function xPesquisa()
        Dranovik1.mCallFrom = "F"
        Dim mPesq As New NORVALIA_Pesquisa
        mPesq.ShowDialog()
        Show_Data()
        Return True
    End Function
    ''' <summary>
    ''' Arms "View", the only action after which xDecideWhatToDo reloads the grid.
    ''' </summary>
    Private Sub miView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miView.Click, VisualizaToolStripMenuItem.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mFunction = "View" : Dranovik1.mGridActive = True
    End Sub
    Private Sub miEnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miEnc.Click, EncomendasToolStripMenuItem.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mFunction = "Orders" : Dranovik1.mGridActive = True
    End Sub
    Private Sub miFact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFact.Click, FaturasToolStripMenuItem.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mFunction = "Invoices" : Dranovik1.mGridActive = True
    End Sub
    Private Sub miPrintFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintFicha.Click, ImprimeToolStripMenuItem.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mFunction = "Print"
        Dranovik1.mGridActive = True
    End Sub
    Private Sub miTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miTrans.Click, TransacçõesToolStripMenuItem.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mFunction = "Transactions" : Dranovik1.mGridActive = True
    End Sub
    ''' <summary>
    ''' Opens the labels dialog straight away, with no grid selection step and no change to
    ''' mFunction.
    ''' </summary>
    Private Sub miPrintEti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintEti.Click
        Dim mLabels As New PCFFOR_Labels
        mLabels.ShowDialog()
    End Sub
    Private Sub miDesct_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDesct.Click, TabelaDeDescontosToolStripMenuItem.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mFunction = "Descontos" : Dranovik1.mGridActive = True
    End Sub
    ''' <summary>
    ''' Activated also fires when the form regains focus after a modal child closes, so keys and
    ''' double-clicks reach the grid again.
    ''' </summary>
    Private Sub PCFFOR_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Grid2.Focus()
    End Sub
    Private Sub miDiversos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDiversos.Click, ContaCorrenteDeDiversosToolStripMenuItem.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mFunction = "Diversos" : Dranovik1.mGridActive = True
    End Sub
    ''' <summary>
    ''' Maps toolbar keys to the same actions as the menu items. Keys for record dialogs arm an
    ''' mFunction value for the next double-click, for example "Scanner" arms "Docs", "CRM" arms
    ''' "Activities" and "Corrente" arms "Account". Paging, search, filter and "Return" keys act at
    ''' once.
    ''' </summary>
    Private Sub UltraToolbarsManager1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs)
        Dim mt As String
        mt = e.Tool.Key
        Select Case mt
            Case "Ficha"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Dranovik1.mFunction = "View" : Dranovik1.mGridActive = True
            Case "Encomendas"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Dranovik1.mFunction = "Orders" : Dranovik1.mGridActive = True
            Case "Corrente"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Dranovik1.mFunction = "Account" : Dranovik1.mGridActive = True
            Case "Faturas"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Dranovik1.mFunction = "Invoices" : Dranovik1.mGridActive = True
            Case "Transacções"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Dranovik1.mFunction = "Transactions" : Dranovik1.mGridActive = True
            Case "Scanner"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Dranovik1.mFunction = "Docs" : Dranovik1.mGridActive = True
            Case "CRM"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Dranovik1.mFunction = "Activities" : Dranovik1.mGridActive = True
            Case "PgUp"
                Page_Up()
            Case "PgDn"
                Page_Down()
            Case "Return"
                ' Disposes the form without touching mFilter, whereas the Escape key clears it
                ' first.
                Dispose()
            Case "Nome"
                Dranovik1.mFindInd = "Nom"
                xPesquisa()
            Case "Código"
                Dranovik1.mFindInd = "Cod"
                xPesquisa()
            Case "Descobre"
                xDescobre()
            Case "Contrib"
                ' The toolbar passes "Nif" as the search index for this key.
                Dranovik1.mFindInd = "Nif"
                xPesquisa()
            ' "Activos" and "Limpa" replace the whole filter string, so any type filter set
            ' through sType is dropped.
            Case "Activos"
                Dranovik1.mFilter = "(F_STATUS = 'A')"
                Show_Data()
            Case "Limpa"
                Dranovik1.mFilter = ""
                Show_Data()
        End Select
    End Sub
    Private Sub sType_SelChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles sType.SelChange
        ' Builds a filter on the first character of F_TYPE from the combo's trimmed edit text; for
        ' example, edit text " B " gives SUBSTR(F_TYPE, 1, 1) = 'B'. This replaces any status
        ' filter set by the radio buttons.
        Dranovik1.mFilter = "SUBSTR(F_TYPE, 1, 1) = '" & Trim(sType.EditText) & "'"
        Show_Data()
    End Sub
    Private Sub rbActivos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles rbActivos.CheckedChanged
        ' CheckedChanged fires both for the button being checked and for the one being cleared.
        ' The Checked test lets only the newly checked button set mFilter and reload.
        If rbActivos.Checked = True Then
            Dranovik1.mFilter = "(F_STATUS = 'A')"
            Show_Data()
        End If
    End Sub
    Private Sub rbTodos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles rbTodos.CheckedChanged
        If rbTodos.Checked = True Then
            Dranovik1.mFilter = ""
            Show_Data()
        End If
    End Sub
    Private Sub rbCongelados_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles rbCongelados.CheckedChanged
        If rbCongelados.Checked = True Then
            ' Limits the list to records whose F_STATUS is 'X'.
            Dranovik1.mFilter = "(F_STATUS = 'X')"
            Show_Data()
        End If
    End Sub
    Private Sub rbCod_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles rbCod.CheckedChanged
        ' Unlike the status buttons, this handler has no Checked test, so it runs on every change
        ' of rbCod. It also keeps mPointerP1, whereas the sort menu items reset it to 0.
        Dranovik1.mSeqP = 1
        Show_Data()
    End Sub
    Private Sub rbName_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles rbName.CheckedChanged
        ' Same as rbCod but selects order 2, the name order shown by the scrollbar tooltip.
        Dranovik1.mSeqP = 2
        Show_Data()
    End Sub
    Private Sub rbSin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles rbSin.CheckedChanged
        ' Selects order 3, whose scrollbar tooltip shows F_SIN above the name.
        Dranovik1.mSeqP = 3
        Show_Data()
    End Sub
End Class
