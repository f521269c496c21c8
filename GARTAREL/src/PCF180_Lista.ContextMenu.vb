' Event handlers for the invoice-list form. They turn navigator, menu, keyboard and print-panel
' actions into values on the shared Dranovik1 object, then either open another form or call
' Show_Data. Filters, sort sequence (mSeq), search kind (mFindInd) and list position (mPointer)
' are written to Dranovik1 before Show_Data runs, so the refresh sees the new values. Add-document
' items fill mDocTp, mStockTp and mFunction, reset mPointer1 and open an editor modally,
' refreshing only after it closes. Row actions such as Modify, Print Fact or Hash run nothing
' here: they highlight Grid1 and store a mode name in mFunction with mGridActive set to True, for
' code that reads those fields.
Partial Public Class PCF180_Lista
    Inherits System.Windows.Forms.Form

    Private Sub PCF180_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
    End Sub
    Function xSetTooltips()
        ' The help text is split into lines with Chr(13) + Chr(10), a carriage return plus line
        ' feed, so the tooltip shows several lines. It is attached to Grid1 only, not to the other
        ' controls.
        Dim strTip As String = "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" + Chr(13) + Chr(10) + "ou então carregue na tecla direita do rato para ver esse menu. " + Chr(13) + Chr(10) + "Opcionalmente pode usar uma das teclas correspondentes às opções" + Chr(13) + Chr(10) + "a que já está habituado em versões anteriores do programa: F5, F6, F7" + Chr(13) + Chr(10) + "A=Adiciona, V=Visualiza, I=Imprime, P=Pesquisa, etc."
        ToolTip1.SetToolTip(Grid1, strTip)
    End Function

    Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) Handles eBar.AfterGroupExpand
        ' The expanded group's caption is stored before any comparison, so mGrupo holds the
        ' caption even when it matches none of the branches below.
        Dranovik1.mGrupo = oGroup.Text
        ' These reset values are written for every group. An unmatched caption changes only
        ' mGrupo, mPointer and mLast, and leaves every filter and m_next_prg as they were.
        Dranovik1.mPointer = 0 : Dranovik1.mLast = "180"
        ' Captions are compared as exact strings, including accents and case. Renaming a group in
        ' the navigator without changing this text makes that group fall through every branch.
        If Dranovik1.mGrupo = "Faturação" Then
            Dranovik1.mInvFiltro = "All"
            Dranovik1.m_next_prg = "PCF180"
        ElseIf Dranovik1.mGrupo = "Encomendas Cli" Then
            Dranovik1.mEncFiltro = "All"
            Dranovik1.m_next_prg = "PCFL80"
        ElseIf Dranovik1.mGrupo = "Orçamentos" Then
            Dranovik1.mOrcFiltro = "All"
            Dranovik1.m_next_prg = "PCFK80"
        ElseIf Dranovik1.mGrupo = "Recebido" Then
            Dranovik1.mRecFiltro = "All"
            Dranovik1.m_next_prg = "PCF580"
        ElseIf Dranovik1.mGrupo = "A Receber" Then
            Dranovik1.mCRFiltro = "All"
            Dranovik1.m_next_prg = "PCF590"
        ElseIf Dranovik1.mGrupo = "Compras" Then
            Dranovik1.mForFiltro = "All"
            Dranovik1.m_next_prg = "PCF280"
        ElseIf Dranovik1.mGrupo = "Encomendas Forn" Then
            ' The four supplier-side groups (Compras, Encomendas Forn, Pagamentos, A Pagar) all
            ' reset the same mForFiltro and differ only in the m_next_prg code they store.
            Dranovik1.mForFiltro = "All"
            Dranovik1.m_next_prg = "PCFF80"
        ElseIf Dranovik1.mGrupo = "Pagamentos" Then
            Dranovik1.mForFiltro = "All"
            Dranovik1.m_next_prg = "PCF780"
        ElseIf Dranovik1.mGrupo = "A Pagar" Then
            Dranovik1.mForFiltro = "All"
            Dranovik1.m_next_prg = "PCF770"
        ElseIf Dranovik1.mGrupo = "Bancos" Then
            Dranovik1.mBAFiltro = "All"
            Dranovik1.m_next_prg = "PCFS80"
        End If
    End Sub

    Private Sub eBar_NodeMouseClick(ByVal e As System.EventArgs, ByVal oNode As PureComponents.Navigator.Node) Handles eBar.NodeMouseClick
        ' pfCode is typed Object, so each comparison below is late-bound on the node's text. The
        ' branches map a node caption to a short filter code, e.g. clicking "N/Crédito" sets
        ' mInvFiltro to "NC".
        Dim pfCode As Object = oNode.Text
        ' The position is reset before the filter changes, so the refresh starts from the
        ' beginning of the newly filtered list.
        Dranovik1.mPointer = 0
        If pfCode = "Todos" Then
            Dranovik1.mInvFiltro = "All"
        ElseIf pfCode = "Faturas" Then
            Dranovik1.mInvFiltro = "Inv"
        ElseIf pfCode = "Guias de Remessa" Then
            Dranovik1.mInvFiltro = "GR"
        ElseIf pfCode = "Faturas/Recibo" Then
            Dranovik1.mInvFiltro = "VD"
        ElseIf pfCode = "N/Crédito" Then
            Dranovik1.mInvFiltro = "NC"
        ElseIf pfCode = "N/Débito" Then
            Dranovik1.mInvFiltro = "ND"
        ElseIf pfCode = "Proformas" Then
            Dranovik1.mInvFiltro = "FP"
        ElseIf pfCode = "Guias de Transporte" Then
            Dranovik1.mInvFiltro = "GT"
        End If
        ' Show_Data runs even when the node text matched no branch. In that case the list is
        ' redrawn with the previous filter from position 0.
        Show_Data()
    End Sub

    Private Sub PCF180_Lista_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Grid1.Focus()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        NicePanel5.Visible = False
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The QR code step runs before the format choice is read, so it does not depend on which
        ' radio button is checked.
        xGera_QRCode("FCT")
        ' If none of the four format buttons is checked, mFormatoFatura keeps whatever value it
        ' already had from an earlier print.
        If rbFormat1.Checked = True Then
            Dranovik1.mFormatoFatura = "1"
        ElseIf rbFormat2.Checked = True Then
            Dranovik1.mFormatoFatura = "2"
        ElseIf rbFormat3.Checked = True Then
            Dranovik1.mFormatoFatura = "3"
        ElseIf rbFormat4.Checked = True Then
            Dranovik1.mFormatoFatura = "4"
        End If

        ' The copy count goes in as the raw text of sCopias, unparsed. The panel is hidden only
        ' after xPrintDoc returns, whereas btnCancel hides it without printing.
        xPrintDoc(Dranovik1.mFormatoFatura, sCopias.Text, cbPrintGR.Checked, cbSemValores.Checked)
        NicePanel5.Visible = False
    End Sub

    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown
        ' Page keys are handed to Page_Up and Page_Down, and Exit Sub skips the arrow-key logic
        ' below for them.
        If e.KeyCode = Keys.PageUp Then
            Page_Up()
            Exit Sub

        ElseIf e.KeyCode = Keys.PageDown Then
            Page_Down()
            Exit Sub
        End If
        ' Up on the top visible row jumps to the bottom visible row,
        ' so the selection wraps instead of scrolling.
        If e.KeyCode = Keys.Up Then '(Seta UP)
            If Grid1.Row = Grid1.TopRow Then
                Grid1.Row = Grid1.BottomRow
            End If
        ElseIf e.KeyCode = Keys.Down Then '(Seta DOWN) 
            If Grid1.Row = Grid1.BottomRow Then
                ' Down on the bottom visible row sets Row to 0, the grid's first row, rather than
                ' to TopRow.
                Grid1.Row = 0
            End If
        End If
    End Sub

    Private Sub mxAddFact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FaturaToolStripMenuItem.Click
        ' Fields are written in a fixed pattern before the editor opens: document type letter,
        ' stock flag ("S" or "N") and function name. mPointer1 is set to 0 first, then PCF111 is
        ' shown.
        Dranovik1.mDocTp = "F" : Dranovik1.mStockTp = "S" : Dranovik1.mFunction = "AddInv"
        ' ShowDialog blocks until the editor closes, so the following Show_Data call sees any
        ' document saved in it.
        Dranovik1.mPointer1 = 0 : Dim oInvc As New PCF111 : oInvc.ShowDialog()
        Show_Data()
    End Sub

    Private Sub mxAddGR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuiaDeRemessaToolStripMenuItem.Click
        Dranovik1.mDocTp = "G" : Dranovik1.mStockTp = "N" : Dranovik1.mFunction = "AddGr"
        Dranovik1.mPointer1 = 0 : Dim oInvc As New PCF111 : oInvc.ShowDialog()
        Show_Data()
    End Sub

    Private Sub mxAddNCDev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotaDeCréditoToolStripMenuItem.Click
        Dranovik1.mDocTp = "C" : Dranovik1.mStockTp = "S" : Dranovik1.mFunction = "AddNCDev"
        Dranovik1.mPointer1 = 0 : Dim oInvc As New PCF111 : oInvc.ShowDialog()
        Show_Data()
    End Sub

    Private Sub mxAddNCPre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same document type "C" as mxAddNCDev. Only the stock flag ("N" instead of "S") and the
        ' function name distinguish the two.
        Dranovik1.mDocTp = "C" : Dranovik1.mStockTp = "N" : Dranovik1.mFunction = "AddNCAcerto"
        Dranovik1.mPointer1 = 0 : Dim oInvc As New PCF111 : oInvc.ShowDialog()
        Show_Data()
    End Sub

    Private Sub mxAddND_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotaDeDébitoToolStripMenuItem.Click
        Dranovik1.mDocTp = "D" : Dranovik1.mStockTp = "N"
        Dranovik1.mPointer1 = 0 : Dim oInvc As New PCF111 : oInvc.ShowDialog()
        Show_Data()
    End Sub

    Private Sub mxAddFP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FaturaProformaToolStripMenuItem.Click
        Dranovik1.mDocTp = "P" : Dranovik1.mStockTp = "N" : Dranovik1.mFunction = "AddProforma"
        Dranovik1.mPointer1 = 0 : Dim oInvc As New PCF111 : oInvc.ShowDialog()
        Show_Data()
    End Sub

    Private Sub mxAddVD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendaADinheiroToolStripMenuItem.Click
        ' Unlike the other add handlers, this one fixes the client fields to code "99999999" and
        ' an empty name, and uses type "$".
        Dranovik1.mCliCode = "99999999" : Dranovik1.mCliName = "" : Dranovik1.mDocTp = "$" : Dranovik1.mStockTp = "S"
        ' This opens pcf110 instead of PCF111, still modally, before refreshing.
        Dranovik1.mPointer1 = 0 : Dim oInvc As New pcf110 : oInvc.ShowDialog()
        Show_Data()
    End Sub

    Private Sub mxAddGT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuiaDeTransporteToolStripMenuItem.Click
        Dranovik1.mDocTp = "T" : Dranovik1.mStockTp = "N" : Dranovik1.mFunction = "AddGT"
        Dranovik1.mPointer1 = 0 : Dim oInvc As New PCF111 : oInvc.ShowDialog()
        Show_Data()
    End Sub

    Private Sub mxAddFromGR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens the "new from" dialog with no Dranovik1 fields set first, and does not refresh the
        ' list afterwards.
        Dim oInvc As New PCF130_Novo_a_Partir_de : oInvc.ShowDialog()
    End Sub

    Private Sub mxAddFromEnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim oInvc As New PCF130_Novo_a_Partir_de : oInvc.ShowDialog()
    End Sub

    Private Sub mxAddFromOrc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The message box appears first, and the fields and copy dialog follow only after the user
        ' closes it. No Show_Data call follows, so the list is not refreshed here.
        MsgBox("Cria Fatura ou Guia de Remessa a partir de um Orçamento", MsgBoxStyle.Critical)
        Dranovik1.mCallFrom = "Gera" : Dranovik1.mFunction = "ORC"
        Dim oInvc As New PCF132_Copia_Orçamento : oInvc.ShowDialog()
    End Sub

    Private Sub mxHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxHeader.Click
        ' These three lines make the current row stand out with a solid focus rectangle on a
        ' DarkSeaGreen background. Each mode handler below repeats the same styling.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        ' Only the mode name and mGridActive change here. The header view itself depends on code
        ' that reads mFunction while mGridActive is True.
        Dranovik1.mFunction = "View Header"
        Dranovik1.mGridActive = True
    End Sub

    Private Sub mxDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxDetails.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Dranovik1.mFunction = "View Items"
        Dranovik1.mGridActive = True
    End Sub

    Private Sub mxPrintFct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintFct.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Dranovik1.mFunction = "Print Fact"
        Dranovik1.mGridActive = True
    End Sub

    Private Sub mxPrintSerie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintSerie.Click
        ' Opens the series-printing dialog modally, without setting any Dranovik1 fields or
        ' refreshing the list.
        Dim oInvc As New PCF129_Imprime_Serie_Faturas()
        oInvc.ShowDialog()
    End Sub

    Private Sub mxPrintBarrasG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintBarrasG.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Dranovik1.mFunction = "Print Barras G"
        Dranovik1.mGridActive = True
    End Sub

    Private Sub mxPrintBarrasP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintBarrasP.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Dranovik1.mFunction = "Print Barras P"
        Dranovik1.mGridActive = True
    End Sub

    Private Sub mxPrintConteudo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintConteudo.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Dranovik1.mFunction = "Print Conteudo"
        Dranovik1.mGridActive = True
    End Sub

    Private Sub mxPrintEtiquetasConteudo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintEtiquetasConteudo.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Dranovik1.mFunction = "Print Etiquetas Conteudo"
        Dranovik1.mGridActive = True
    End Sub

    Private Sub mxModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxModify.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Dranovik1.mFunction = "Modify"
        Dranovik1.mGridActive = True
    End Sub

    Private Sub mxGraVen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxGraVen.Click
        ' Chart dialogs are opened modally with no state set beforehand and no refresh after.
        Dim oGraf As New PCFGRA_182_Total_Faturas() : oGraf.ShowDialog()
    End Sub

    Private Sub mxTotVen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxTotVen.Click
        Dim oGraf As New PCFGRA_181_Total_Vendas() : oGraf.ShowDialog()
    End Sub

    Private Sub mxFindNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxFindNum.Click
        ' Each search resets mInvFiltro to "All" before the dialog opens, so the refreshed list is
        ' not narrowed by an earlier document-type filter.
        Dranovik1.mFindInd = "Num" : Dranovik1.mInvFiltro = "All"
        ' The number and date searches share PCFL84_Pesquisa and differ only in mFindInd ("Num" or
        ' "Date"). Show_Data runs after the dialog closes.
        Dim oInvf As New PCFL84_Pesquisa() : oInvf.ShowDialog() : Show_Data()
    End Sub

    Private Sub mxFindCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxFindCli.Click
        Dranovik1.mFindInd = "Cli" : Dranovik1.mInvFiltro = "All"
        Dim oInvf As New PCFL85_Pesquisa_Cliente() : oInvf.ShowDialog() : Show_Data()
    End Sub

    Private Sub mxFindDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxFindDate.Click
        Dranovik1.mFindInd = "Date" : Dranovik1.mInvFiltro = "All"
        Dim oInvf As New PCFL84_Pesquisa() : oInvf.ShowDialog() : Show_Data()
    End Sub

    Private Sub mxSeqNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxSeqNum.Click
        ' The handler names map to mSeq values: mxSeqDate sets 1, mxSeqNum sets 2, mxSeqCli sets
        ' 3. Each resets mPointer to 0 before Show_Data.
        Dranovik1.mSeq = 2 : Dranovik1.mPointer = 0 : Show_Data()
    End Sub

    Private Sub mxSeqCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxSeqCli.Click
        Dranovik1.mSeq = 3 : Dranovik1.mPointer = 0 : Show_Data()
    End Sub

    Private Sub mxSeqDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxSeqDate.Click
        Dranovik1.mSeq = 1 : Dranovik1.mPointer = 0 : Show_Data()
    End Sub

    ''' <summary>
    ''' Uses the same pattern as the other row modes: highlight the grid, then record "Recalc" in
    ''' mFunction.
    ''' </summary>
    Private Sub mxRecalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxRecalc.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Dranovik1.mFunction = "Recalc"
        Dranovik1.mGridActive = True
    End Sub
    Private Sub mxContaCorr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxContaCorr.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Dranovik1.mFunction = "Account"
        Dranovik1.mGridActive = True
    End Sub

    ''' <summary>
    ''' Sets the same mode as mxHeader_Click ("View Header"), so both menu entries behave
    ''' identically.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Dranovik1.mFunction = "View Header"
        Dranovik1.mGridActive = True
    End Sub

    ''' <summary>
    ''' Matches mxDetails_Click ("View Items") exactly.
    ''' </summary>
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Dranovik1.mFunction = "View Items"
        Dranovik1.mGridActive = True
    End Sub

    Private Sub miFindCli2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindCli2.Click
        ' Duplicates mxFindCli_Click: same mFindInd, same filter reset and the same client search
        ' dialog.
        Dranovik1.mFindInd = "Cli" : Dranovik1.mInvFiltro = "All"
        Dim oInvf As New PCFL85_Pesquisa_Cliente() : oInvf.ShowDialog() : Show_Data()
    End Sub

    Private Sub miFindEnc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindEnc2.Click
        ' Uses mFindInd "Num" with PCFL84_Pesquisa, the same as mxFindNum_Click.
        Dranovik1.mFindInd = "Num" : Dranovik1.mInvFiltro = "All"
        Dim oInvf As New PCFL84_Pesquisa() : oInvf.ShowDialog() : Show_Data()
    End Sub

    Private Sub miFindDate2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindDate2.Click
        Dranovik1.mFindInd = "Date" : Dranovik1.mInvFiltro = "All"
        Dim oInvf As New PCFL84_Pesquisa() : oInvf.ShowDialog() : Show_Data()
    End Sub

    Private Sub mxGenerica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxGenerica.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Dranovik1.mFunction = "Generic"
        Dranovik1.mGridActive = True
    End Sub
    Private Sub mxNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxNotes.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Dranovik1.mFunction = "Notes"
        Dranovik1.mGridActive = True
    End Sub
    ''' <summary>
    ''' Delete follows the row-mode pattern: it only records "Delete" and activates the grid.
    ''' </summary>
    Private Sub mxDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Dranovik1.mFunction = "Delete"
        Dranovik1.mGridActive = True
    End Sub
    ''' <summary>
    ''' Records "Anula" in mFunction and activates the grid, like the other row modes.
    ''' </summary>
    Private Sub mxAnula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Dranovik1.mFunction = "Anula"
        Dranovik1.mGridActive = True
    End Sub
    ''' <summary>
    ''' The "Hash" mode string must match whatever code later reads mFunction, so it cannot be
    ''' renamed in isolation.
    ''' </summary>
    Private Sub mxHash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxHash.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Dranovik1.mFunction = "Hash"
        Dranovik1.mGridActive = True
    End Sub
End Class
