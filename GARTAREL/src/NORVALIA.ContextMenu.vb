' Handles the customer list form's context menu, grid and scrollbar events. Menu items that act on
' one customer do not act at once: they store an action name in mFunction, set mGridActive and
' switch Grid2 into a highlighted selection look. A later double-click on a row calls
' xDecideWhatToDo, which reads that row's record number into mPointerP2, restores the grid look
' and opens the matching dialog or print routine. Other items open dialogs directly, change the
' list order through mSeqP, or search, and then redraw from mPointerP1 through Show_Data.
' Parameters reach the dialogs only through shared fields such as mCallFrom, mFunction, mFilter
' and mFindInd, set before each ShowDialog.
Imports Apollo

Partial Public Class NORVALIA
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
#End Region

    ''' <summary>
    ''' Runs a partial-name filter chosen in the NORVALIA_Descobre dialog. An empty mFilter after the
    ''' dialog means nothing is done. It always returns True.
    ''' </summary>
    Public Function xDescobre()

        ' mCallFrom is set before the dialog opens, as the other dialog launchers in this form
        ' also do.
        mCallFrom = "C"

        Dim dm As New NORVALIA_Descobre
        dm.ShowDialog()

        ' mFilter is read only after the modal dialog has closed; if it is still empty, nothing is
        ' queried or redrawn.
        If mFilter <> "" Then

            XUSE(fNORVALIA, "SHARE")
            ' The query runs under the NORVALIA2 order. The file is closed in both branches before
            ' anything else touches it.
            ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA2"))


            ' A zero from sx_Query is taken as no match; any other value closes the file and
            ' redraws the list.
            If ApolloAPI.sx_Query(mFilter) = 0 Then
                ApolloAPI.sx_Close()
                MsgBox("Nao encontra nenhum nome com essa sequência de caracteres", MsgBoxStyle.Exclamation)
                ' Clearing mFilter on no match means a later empty check treats the list as
                ' unfiltered again.
                mFilter = ""
            Else
                ApolloAPI.sx_Close()
                mPointerP1 = 0 ' the list starts at the first customer found, not at the page shown before
                Show_Data()
            End If
        End If


        ' The result is True whether or not a filter was applied.
        xDescobre = True

    End Function


    ''' <summary>
    ''' Runs the action that a menu item stored in mFunction, for the Grid2 row that was
    ''' double-clicked. It does nothing unless mGridActive was set by one of the arming handlers
    ''' below, and it always returns True.
    ''' </summary>
    Private Function xDecideWhatToDo()


        If mGridActive = True Then

            ' The last grid column holds the record number of the row; for example, a value of 125
            ' there gives mPointerP2 = 125, which the Print, Generic and Memorize branches then
            ' use to load the record.
            mPointerP2 = CDbl(Grid2.GetData(Grid2.Row, Grid2.Cols.Count - 1))
            ' These four settings undo the highlight look that the arming handlers applied, and
            ' they run before any branch, so the grid is restored even when access is refused.
            Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid2.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid2.ShowCursor = False
            ' Only the View branch sets mRefresh, so the list is redrawn only after the record
            ' card closes.
            Dim mRefresh As Object = False

            If mFunction = "View" Then
                Dim dm As New NORVALIA_Ficha
                dm.ShowDialog()
                mRefresh = True
            ElseIf mFunction = "Orders" Then
                Dim dm As New NORVALIA_Encomendas
                dm.ShowDialog()
            ElseIf mFunction = "Invoices" Then
                Dim dy As New PCFFCT_Faturas_de_Cliente
                dy.ShowDialog()
            ElseIf mFunction = "Trans" Then
                Dim dm As New NORVALIA_Transacções
                dm.ShowDialog()
            ElseIf mFunction = "Print" Then
                ' When mTab5 is "AD", Print, Generic and Account are refused; the early Return
                ' also skips the redraw at the end.
                If mTab5 = "AD" Then
                    MsgBox("Acesso proíbido", MsgBoxStyle.Exclamation, mSystemName)
                    Return True
                End If
                ' The record is loaded first and totals are calculated last; Generic runs the same
                ' sequence before opening its dialog, so keep the two branches in step.
                xLoadClientData(mPointerP2)
                xCalcLetras()
                xReceivables()
                xInvoiced()
                xComprasUltAno()
                xGuiasPendentes()
                xPendingOrders()
                xCalcTotais()
                xPrintFichaCli()
            ElseIf mFunction = "Generic" Then
                If mTab5 = "AD" Then
                    MsgBox("Acesso proíbido", MsgBoxStyle.Exclamation, mSystemName)
                    Return True
                End If
                xLoadClientData(mPointerP2)
                xCalcLetras()
                xReceivables()
                xInvoiced()
                xComprasUltAno()
                xGuiasPendentes()
                xPendingOrders()
                xCalcTotais()
                Dim dm As New NORVALIA_Generic_Info
                dm.ShowDialog()
            ElseIf mFunction = "Account" Then
                If mTab5 = "AD" Then
                    MsgBox("Acesso proíbido", MsgBoxStyle.Exclamation, mSystemName)
                    Return True
                End If
                Dim ds As New NORVALIA_Conta_Corrente
                ds.ShowDialog()
            ElseIf mFunction = "Local" Then
                Dim dm As New NORVALIA_Locais
                dm.ShowDialog()
            ElseIf mFunction = "Notas" Then
                Dim dm As New NORVALIA_Notas
                dm.ShowDialog()
            ElseIf mFunction = "Vendas" Then
                ' mFunction is reused to pass "Cli" to the sales totals dialog, so it no longer
                ' holds "Vendas" after this branch.
                mFunction = "Cli"
                Dim ds As New PCFGRA_162_Totais_de_Vendas
                ds.ShowDialog()
                ' This is the only branch that disposes its dialog explicitly.
                ds.Dispose()
            ElseIf mFunction = "Docs" Then
                mCallFrom = "C"
                Dim k As New PCFSYS_List_Documents
                k.ShowDialog()
            ElseIf mFunction = "Orc" Then
                mCallFrom = "C"
                Dim k As New NORVALIA_Orçamentos
                k.ShowDialog()
            ElseIf mFunction = "Activities" Then
                mCallFrom = "C"
                Dim k As New NORVALIA_Activities_List
                k.ShowDialog()
            ElseIf mFunction = "Consulta" Then
                Dim k As New NORVALIA_Consulta
                k.ShowDialog()
            ElseIf mFunction = "Descontos" Then
                mCallFrom = "C"
                ' Besides mCallFrom, the discount dialog also gets mSubFunction set to "C".
                mSubFunction = "C"
                Dim k As New PCFTAB_Descontos
                k.ShowDialog()
            ElseIf mFunction = "Address" Then
                mCallFrom = "C"
                Dim k As New NORVALIA_Address
                k.ShowDialog()
            ElseIf mFunction = "Memorize" Then
                ' Opens the file, moves to the chosen record, reads the client code and closes the
                ' file before anything touches the clipboard.
                XUSE(fNORVALIA, "RW")
                ApolloAPI.sx_Go(mPointerP2)
                Dim mTemp As String = ApolloAPI.sx_GetString("C_CLIENT")
                ApolloAPI.sx_Close()
                Clipboard.SetDataObject(mTemp)
                ' xLang picks one of four texts by the current language.
                mMsg = xLang("Código de Cliente copiado para o Clibboard", "Client Code copied to clipboard", "Codido de Cliente copiado para el clipboard", "???")
                MsgBox(mMsg, MsgBoxStyle.Information)
            Else
                ' Any mFunction value not matched above is reported by name followed by "not
                ' defined".
                MsgBox(mFunction & xLang(" não definida", " not defined", "no esta definida", "???"))
            End If

            If mRefresh Then
                Show_Data()
            End If

        End If

        Return True

    End Function


    Private Sub NORVALIA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Escape clears any active filter before the form is disposed.
        If e.KeyCode = Keys.Escape Then
            mFilter = ""
            Me.Dispose()
        End If
    End Sub

    Private Sub Grid2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.DoubleClick
        ' A double-click on a row is what runs an action armed from the context menu.
        xDecideWhatToDo()
    End Sub

    ''' <summary>
    ''' Moves the list start to the position the scroll thumb is dragged to and shows that record's
    ''' key in a tooltip, without redrawing the grid.
    ''' </summary>
    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        Dim mValue As Object = e.NewValue
        ' The scroll value becomes a relative position rounded to two decimals; for example,
        ' NewValue 45 gives 45 / 91 = 0.4945, rounded to 0.49.
        Dim mNewValue As Object = Round(e.NewValue / 91, 2)


        ' A new CodeBase session and file handle are opened on every scroll event and released by
        ' code4initundo at the end.
        cb = Code4init()
        db = d4open(cb, fNORVALIA)

        ' The tag follows the same mSeqP mapping as the order handlers: 1 by code, 2 by name, 3 by
        ' contributor number. For any other value, Me.Tag keeps what it held before.
        Select Case mSeqP
            Case 1
                Me.Tag = d4tag(db, "NORVALIA1")
            Case 2
                Me.Tag = d4tag(db, "NORVALIA2")
            Case 3
                Me.Tag = d4tag(db, "NORVALIA3")
        End Select

        d4tagSelect(db, Me.Tag)
        rc = d4positionSet(db, mNewValue)

        ' The record number at that position becomes the new first row, which Show_Data uses when
        ' the mouse is released.
        mPointerP1 = d4recNo(db)

        ' The tooltip shows the key of the current order, with the name trimmed.
        Select Case mSeqP
            Case 1
                Dim mTemp1 As Object = f4str(d4field(db, "C_CLIENT"))
                Dim mTemp2 As Object = f4str(d4field(db, "C_NAME"))
                ToolTip1.SetToolTip(VScroll1, mTemp1 & vbCrLf & Trim(mTemp2))
            Case 2
                Dim mTemp As Object = f4str(d4field(db, "C_NAME"))
                ToolTip1.SetToolTip(VScroll1, Trim(mTemp))
            Case 3
                Dim mTemp1 As Object = f4str(d4field(db, "C_SIN"))
                Dim mTemp2 As Object = f4str(d4field(db, "C_NAME"))
                ToolTip1.SetToolTip(VScroll1, mTemp1 & vbCrLf & Trim(mTemp2))
        End Select

        rc = code4initundo(cb)


        ' mAfterScroll is set after every scroll event.
        mAfterScroll = True


    End Sub

    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp

        ' The grid is redrawn once, on mouse release, rather than on every scroll event.
        Show_Data()

    End Sub

    Private Sub Grid2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid2.KeyDown
        ' Page keys inside the grid page through the list; other keys are ignored here.
        If e.KeyCode = Keys.PageUp Then
            Page_Up()
        ElseIf e.KeyCode = Keys.PageDown Then
            Page_Down()
        End If
    End Sub


    ''' <summary>
    ''' Opens the search dialog with mFindInd set beforehand by the caller ("Cod", "Nom" or "Nif").
    ''' The list is always redrawn afterwards, whatever the dialog did, and the result is always
    ''' True.
    ''' </summary>
    Public Function xPesquisa()
        mCallFrom = "C"
        Dim dm As New NORVALIA_Pesquisa
        dm.ShowDialog()
        Show_Data()
        xPesquisa = True
    End Function


    Private Sub NORVALIA_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Focus goes to the grid on each activation, so key presses reach Grid2_KeyDown.
        Grid2.Focus()
    End Sub

    Private Sub mxAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxAdd.Click
        ' The new customer dialog is opened without a redraw afterwards.
        Dim dm As New NORVALIA_Novo
        dm.ShowDialog()
    End Sub

    ''' <summary>
    ''' This and the other arming handlers set the same highlight look and mFunction. The action
    ''' itself waits for a row double-click, and xDecideWhatToDo restores the normal look.
    ''' </summary>
    Private Sub mxView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mxView.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View"
        mGridActive = True
    End Sub

    Private Sub mxEnc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mxEnc.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Orders"
        mGridActive = True
    End Sub

    Private Sub mxInv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mxInv.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Invoices"
        mGridActive = True
    End Sub

    Private Sub mxOrc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mxOrc.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Orc"
        mGridActive = True
    End Sub

    Private Sub mxPrintLista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintLista.Click
        ' The list, contact and label print dialogs open at once, without selecting a row.
        Dim dm As New NORVALIA_Imprime
        dm.ShowDialog()
    End Sub

    Private Sub mxPrintContactos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintContactos.Click
        Dim dm As New PCFMAP_CLI_Imprime_Contactos
        dm.ShowDialog()
    End Sub

    Private Sub mxPrintFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintFicha.Click
        ' Printing a record card is armed like the other row actions, so it applies to the row
        ' double-clicked next.
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print"
        mGridActive = True
    End Sub

    Private Sub mxPrintEtiquetas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintEtiquetas.Click
        Dim dy As New NORVALIA_Labels
        dy.ShowDialog()
    End Sub

    Private Sub mxPrintAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintAddress.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Address"
        mGridActive = True
    End Sub

    Private Sub mxGenerica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxGenerica.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Generic"
        mGridActive = True
    End Sub

    Private Sub mxStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxStatus.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Account"
        mGridActive = True
    End Sub

    Private Sub mxLocais_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mxLocais.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Local"
        mGridActive = True
    End Sub

    Private Sub mxMem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mxMem.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Memorize"
        mGridActive = True
    End Sub

    Private Sub mxSeqCode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mxSeqCode.Click
        ' Changing the order resets mPointerP1 to 0, so the redraw starts at the top of the new
        ' order instead of at the record number shown before.
        mSeqP = 1
        mPointerP1 = 0
        Show_Data()
    End Sub

    Private Sub mxSeqName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mxSeqName.Click
        mSeqP = 2
        mPointerP1 = 0
        Show_Data()
    End Sub

    Private Sub mxSeqContrib_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mxSeqContrib.Click
        mSeqP = 3
        mPointerP1 = 0
        Show_Data()
    End Sub


    Private Sub mxTot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mxTot.Click
        ' The sales totals action is armed as "Vendas"; xDecideWhatToDo changes mFunction to "Cli"
        ' before opening the totals dialog.
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Vendas"
        mGridActive = True
    End Sub

    Private Sub mxDesct_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mxDesct.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Descontos"
        mGridActive = True
    End Sub

    Private Sub mxArquivo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mxArquivo.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Docs"
        mGridActive = True
    End Sub

    Private Sub mxCRM_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mxCRM.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Activities"
        mGridActive = True
    End Sub

    Private Sub mxConsulta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Arms the "Consulta" action, which xDecideWhatToDo opens for the row double-clicked next.
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Consulta"
        mGridActive = True
    End Sub

    Private Sub mxFindCode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mxFindCode.Click
        ' "Cod", "Nom" and "Nif" tell the shared search dialog which key to search by.
        mFindInd = "Cod"
        xPesquisa()
    End Sub

    Private Sub mxFindName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxFindName.Click
        mFindInd = "Nom"
        xPesquisa()
    End Sub

    Private Sub mxDescobre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxDescobre.Click
        ' The partial-name search runs at once; it redraws only when the query finds a match.
        xDescobre()
    End Sub

    Private Sub mxFindContrib_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxFindContrib.Click
        mFindInd = "Nif"
        xPesquisa()
    End Sub


    Private Sub mxTrans_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mxTrans.Click
        ' Transactions are armed like the other row actions and open for the row double-clicked
        ' next.
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Trans"
        mGridActive = True
    End Sub

    Private Sub mxPrintFinanceiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintFinanceiro.Click
        ' The financial print dialog opens at once, with no row selection.
        Dim dm As New PCFMAP_CLI_Print_Financeiro
        dm.ShowDialog()
    End Sub


End Class
