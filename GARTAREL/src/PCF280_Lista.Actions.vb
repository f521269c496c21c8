' Carries out the actions of a purchase-document list form. Some context-menu and navigator-bar
' clicks act at once: creating documents, searching, re-sorting or changing the filter. Others
' only record a pending command in mFunction, set mGridActive and switch the grid to a green focus
' style, asking the user to pick a row. xDecideWhatToDo then runs that command on the selected
' row. It reads a record pointer from the grid's last column, loads the document's fields from the
' file opened by XUSE, applies the authorisation checks and opens the matching modal dialog. Most
' paths end with Show_Data so the grid shows any change.
Imports C1.Win.C1FlexGrid
Imports PureComponents.Navigator

Partial Public Class PCF280_Lista
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Runs the command held in mFunction against the selected grid row, and does nothing unless a
    ''' menu handler has set mGridActive. The last grid column must hold the record number, because
    ''' sx_Go uses it to reach the file record. Change Num, Convert, View Header, View Items, Delete
    ''' and Recalc can set xReturnValue, which triggers a refresh. Print Doc and Docs leave the grid
    ''' as it is, and an unknown command only shows a message.
    ''' </summary>
    Private Function xDecideWhatToDo()
        'First we need to verify if a command was requested through grid (right click)
        If mGridActive = True Then
            'Fill variables needed 
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            ' Columns 2 and 5 give an initial code and name. mForCode is overwritten later from
            ' the file's F_CLIENT field, so the grid value only lasts until that read.
            mPointer1 = Grid1.GetData(Grid1.Row, (Grid1.Cols.Count - 1))
            mForCode = Grid1.GetData(Grid1.Row, 2)
            mForName = Grid1.GetData(Grid1.Row, 5)
            ' Drops the DarkSeaGreen focus style the arming handlers applied, returning the grid
            ' to its plain look while the command runs.
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False
            Dim xReturnValue = False

            ' Opens the document file in SHARE mode. If it reports both beginning and end of file
            ' at once, it holds no records, so it is closed and the user warned before any sx_Go.
            XUSE(fPCFENT, "SHARE")
            If sx_Bof() And sx_Eof() Then
                sx_Close()
                MsgBox(xLang("Ficheiro vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                Exit Function
            End If

            ' Moves to the selected record and copies its client, number, type, account and seller
            ' into shared variables. The file is closed straight after, so the checks below work
            ' only on these copies.
            sx_Go(mPointer1)
            mForCode = sx_GetString("F_CLIENT")
            mNumber = sx_GetString("F_NUMBER")
            mDocTp = sx_GetString("F_TYPE")
            mConta = sx_GetString("F_CONTA")
            mVend = sx_GetString("F_VEND")
            sx_Close()


            If mFunction = "Print Doc" Then

                ' When mContrib equals this literal and the operator is not master (opMaster not
                ' "S"), only the operator recorded as the document's seller may print it. For
                ' example, mVend "03" with mOper "05" is refused, and "05" with "05" passes.
                If mContrib = "500000000" Then

                    If opMaster <> "S" Then
                        If mVend <> mOper Then
                            mMsg = "Não pode imprimir este documento"
                            MsgBox(mMsg, MsgBoxStyle.Critical)
                            Exit Function
                        End If

                    End If

                End If

                ' Separate from the seller check: an opRent of "N" blocks printing for every
                ' operator, masters included.
                If opRent = "N" Then
                    mMsg = "O seu nível de autorização não lhe imprimir este documento"
                    MsgBox(mMsg, MsgBoxStyle.Critical)
                    Exit Function
                End If

                ' The format code is stored in mFormatoFatura as well as passed, so the shared
                ' variable keeps the last format used.
                mFormatoFatura = "9"
                xPrintDoc(mFormatoFatura, 1, False, False)


            ElseIf mFunction = "Change Num" Then

                ' Renumbering needs master rights. Only the success path asks for a refresh.
                If opMaster = "S" Then
                    Dim Dialog As New PCF230_Muda_Número
                    Dialog.ShowDialog()
                    xReturnValue = True
                Else
                    mMsg = "O seu nível de autorização não lhe permite alterar o número de documentos"
                    MsgBox(mMsg, MsgBoxStyle.Critical)
                End If


            ElseIf mFunction = "Convert" Then

                ' The type check comes before the rights check, so a non-master who picks a
                ' non-"G" document sees the type message, not the rights message.
                If mDocTp = "G" Then
                    If opMaster = "S" Then
                        Dim Dialog As New PCF240_Converte_Guia_em_Fatura
                        Dialog.ShowDialog()
                        xReturnValue = True
                    Else
                        mMsg = "O seu nível de autorização não lhe permite converter Guias em Faturas"
                        MsgBox(mMsg, MsgBoxStyle.Critical)
                    End If

                Else
                    MsgBox("Documento seleccionado tem de ser Guia de Remessa", MsgBoxStyle.Critical)
                End If


            ElseIf mFunction = "View Header" Then

                ' Same seller restriction as printing, but with no opRent check, so viewing is
                ' allowed where printing might not be.
                If mContrib = "500000000" Then
                    If opMaster <> "S" Then
                        If mVend <> mOper Then
                            mMsg = "Não pode visualizar este documento"
                            MsgBox(mMsg, MsgBoxStyle.Critical)
                            Exit Function
                        End If

                    End If

                End If

                Dim Dialog As New PCF212_FctHdr_Mod
                Dialog.ShowDialog()
                xReturnValue = True

            ElseIf mFunction = "View Items" Then

                ' Same seller restriction as the header view, applied before the items dialog
                ' opens.
                If mContrib = "500000000" Then
                    If opMaster <> "S" Then
                        If mVend <> mOper Then
                            mMsg = "Não pode visualizar este documento"
                            MsgBox(mMsg, MsgBoxStyle.Critical)
                            Exit Function
                        End If

                    End If

                End If


                Dim Dialog As New PCF220_ListItens
                Dialog.ShowDialog()
                xReturnValue = True

            ElseIf mFunction = "Delete" Then

                ' Deletion needs master rights. A refresh follows only after the dialog has
                ' actually been shown.
                If opMaster = "S" Then
                    Dim Dialog As New PCF225_Delete
                    Dialog.ShowDialog()
                    xReturnValue = True
                Else
                    mMsg = "O seu nível de autorização não lhe permite eliminar documentos"
                    MsgBox(mMsg, MsgBoxStyle.Critical)
                End If

            ElseIf mFunction = "Recalc" Then

                ' Recalcular Factura
                xCalcDocForn(mNumber)
                ' mTotLiq and mTotIva are read right after xCalcDocForn(mNumber) runs, and the
                ' message shows their sum with thousands separators and two decimals. For example,
                ' 1234.5 + 283.94 shows as 1,518.44 €.
                MsgBox("Documento Recalculado" + vbCrLf _
                       + "Total com IVA:" & Format(mTotLiq + mTotIva, "###,###,##0.00") & " €", MsgBoxStyle.Information)

                ' Because MsgBox is modal, cost distribution only starts after the user dismisses
                ' the total message.
                xDistribuiCustos()
                xReturnValue = True

            ElseIf mFunction = "Docs" Then
                ' mCallFrom is set to "N" before the documents dialog opens. xReturnValue stays
                ' False, so the grid is not refreshed afterwards.
                mCallFrom = "N"
                Dim Dialog As New PCFSYS_List_Documents
                Dialog.ShowDialog()

            Else
                MsgBox(mFunction & xLang(" não definida", " not defined", "no esta definida", "???"))
            End If

            'If it was selected something that requires a refresh, lets see :-)
            If xReturnValue Then
                Call Show_Data()
            End If
        Else
            'Si nada es seleccionado que salga ;-))
            Exit Function
        End If
    End Function

    ''' <summary>
    ''' Arms View Header without running it. The green focus style shows that a row must be chosen,
    ''' and xDecideWhatToDo does the work. The Cabeçalho menu item does the same thing.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View Header"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' Arms View Items the same way as the Detalhes menu item does.
    ''' </summary>
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View Items"
        mGridActive = True
    End Sub

    Private Sub PCF280_Lista_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

    End Sub

    ''' <summary>
    ''' The tooltip lists the keyboard shortcuts the grid is meant to accept alongside the
    ''' right-click menu.
    ''' </summary>
    Function xSetTooltips()
        ToolTip1.SetToolTip(Grid1, "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" + vbCrLf _
                            + "ou então carregue na tecla direita do rato para ver esse menu. " + vbCrLf _
                            + "Opcionalmente pode usar uma das teclas correspondentes às opções" + vbCrLf _
                            + "a que já está habituado em versões anteriores do programa: F5, F6, F7" + vbCrLf _
                            + "A=Adiciona, V=Visualiza, I=Imprime, P=Pesquisa, etc.")
    End Function

#Region "eBar Config"

    ''' <summary>
    ''' Expanding a navigator group records its text, resets mPointer and stores "280" in mLast. It
    ''' then resets that group's filter to "All" and puts the program code in m_next_prg; nothing is
    ''' opened here. Both order groups share mEncFiltro, and a group text not listed leaves
    ''' m_next_prg unchanged.
    ''' </summary>
    Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) Handles eBar.AfterGroupExpand
        mGrupo = oGroup.Text
        mPointer = 0
        mLast = "280"
        If mGrupo = "Faturação" Then
            mInvFiltro = "All"
            m_next_prg = "PCF180"
        ElseIf mGrupo = "Encomendas Cli" Then
            mEncFiltro = "All"
            m_next_prg = "PCFL80"
        ElseIf mGrupo = "Orçamentos" Then
            mOrcFiltro = "All"
            m_next_prg = "PCFK80"
        ElseIf mGrupo = "Recebido" Then
            mRecFiltro = "All"
            m_next_prg = "PCF580"
        ElseIf mGrupo = "A Receber" Then
            mCRFiltro = "All"
            m_next_prg = "PCF590"
        ElseIf mGrupo = "Compras" Then
            mForFiltro = "All"
            m_next_prg = "PCF280"
        ElseIf mGrupo = "Encomendas Forn" Then
            mEncFiltro = "All"
            m_next_prg = "PCFF80"
        ElseIf mGrupo = "Pagamentos" Then
            mPGFiltro = "All"
            m_next_prg = "PCF780"
        ElseIf mGrupo = "A Pagar" Then
            mCPFiltro = "All"
            m_next_prg = "PCF770"
        End If


    End Sub

    ''' <summary>
    ''' Maps the node text to an mForFiltro code such as "Inv", "GR", "NC" or "ND". A node not
    ''' listed keeps the current filter, but mPointer is still reset and the grid reloaded.
    ''' </summary>
    Private Sub eBar_NodeMouseClick(ByVal e As System.EventArgs, ByVal oNode As PureComponents.Navigator.Node) Handles eBar.NodeMouseClick
        Dim mNodeName = oNode.Text
        mPointer = 0
        'Serve para mudar o indicador qdo se selecciona um nó da eBar
        If mNodeName = "Todos" Then
            mForFiltro = "All"
        ElseIf mNodeName = "Faturas" Then
            mForFiltro = "Inv"
        ElseIf mNodeName = "Guias de Remessa" Then
            mForFiltro = "GR"
        ElseIf mNodeName = "N/Crédito" Then
            mForFiltro = "NC"
        ElseIf mNodeName = "N/Débito" Then
            mForFiltro = "ND"

        End If
        Call Show_Data()
    End Sub

#End Region

#Region "Context Menu - Criação"

    ''' <summary>
    ''' Each creation handler sets mDocTp (F, G, C or D) and mStockTp (S or N) and sets mPointer1 to
    ''' 0. It then opens PCF211_Novo_Documento modally without arguments and reloads the grid when
    ''' the dialog closes. This one creates type "F" with stock "S".
    ''' </summary>
    Private Sub FaturaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FaturaToolStripMenuItem1.Click, FaturaToolStripMenuItem.Click
        mFunction = "AddInv"
        mDocTp = "F"
        mStockTp = "S"
        mPointer1 = 0
        Dim Dialog As New PCF211_Novo_Documento
        Dialog.ShowDialog()
        Call Show_Data()
    End Sub

    ''' <summary>
    ''' Delivery note: type "G" with stock "S".
    ''' </summary>
    Private Sub GuiaDeRemessaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuiaDeRemessaToolStripMenuItem1.Click, GuiaDeRemessaToolStripMenuItem.Click
        mFunction = "AddGr"

        mDocTp = "G"
        mStockTp = "S"
        mPointer1 = 0
        Dim Dialog As New PCF211_Novo_Documento
        Dialog.ShowDialog()
        Call Show_Data()
    End Sub

    ''' <summary>
    ''' Material return: type "C" with stock "S", which tells it apart from the price-adjustment
    ''' credit below.
    ''' </summary>
    Private Sub DevoluçãoDeMaterialToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DevoluçãoDeMaterialToolStripMenuItem.Click, NotaDeCréditoToolStripMenuItem.Click
        mFunction = "AddNCDev"

        mDocTp = "C"
        mStockTp = "S"
        mPointer1 = 0
        Dim Dialog As New PCF211_Novo_Documento
        Dialog.ShowDialog()
        Call Show_Data()

    End Sub

    ''' <summary>
    ''' Price adjustment: the same type "C" as a return, but with mStockTp "N" and its own mFunction
    ''' value.
    ''' </summary>
    Private Sub AcertoDePreçosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcertoDePreçosToolStripMenuItem.Click
        mFunction = "AddNCAcerto"

        mDocTp = "C"
        mStockTp = "N"
        mPointer1 = 0
        Dim Dialog As New PCF211_Novo_Documento
        Dialog.ShowDialog()
        Call Show_Data()
    End Sub

    ''' <summary>
    ''' Debit note: type "D" with stock "S".
    ''' </summary>
    Private Sub NotaDeDébitoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotaDeDébitoToolStripMenuItem1.Click, NotaDeDébitoToolStripMenuItem.Click

        mDocTp = "D"
        mStockTp = "S"
        mPointer1 = 0
        Dim Dialog As New PCF211_Novo_Documento
        Dialog.ShowDialog()
        Call Show_Data()
    End Sub

    ''' <summary>
    ''' Return request: type "G" like a delivery note, but with mStockTp "N".
    ''' </summary>
    Private Sub PedidoDeDevolToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PedidoDeDevolToolStripMenuItem.Click, PedidoDeDevoluçãoDeMaterialToolStripMenuItem.Click

        mDocTp = "G"
        mStockTp = "N"
        mPointer1 = 0
        Dim Dialog As New PCF211_Novo_Documento
        Dialog.ShowDialog()
        Call Show_Data()

    End Sub

    ''' <summary>
    ''' Sets exactly the same values as the delivery-note handler, so both menu paths lead to the
    ''' same creation dialog setup.
    ''' </summary>
    Private Sub GuiaDeEntradaDeMaterialToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuiaDeEntradaDeMaterialToolStripMenuItem.Click, GuiaDeEntregaDeMaterialToolStripMenuItem.Click
        mFunction = "AddGr"

        mDocTp = "G"
        mStockTp = "S"
        mPointer1 = 0
        Dim Dialog As New PCF211_Novo_Documento
        Dialog.ShowDialog()
        Call Show_Data()

    End Sub

#End Region

#Region "Context Menu - Cabeçalhos"

    ''' <summary>
    ''' Header-view arming from the context menu, the same as MenuItem6.
    ''' </summary>
    Private Sub CabeçalhoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CabeçalhoToolStripMenuItem.Click

        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View Header"
        mGridActive = True
    End Sub

    Private Sub DetalhesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetalhesToolStripMenuItem.Click


        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View Items"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' Arms Print Doc. The seller and opRent checks run only when xDecideWhatToDo executes it.
    ''' </summary>
    Private Sub ImprimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimeToolStripMenuItem.Click


        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print Doc"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' Arms Delete. The master-rights check is made later, at execution.
    ''' </summary>
    Private Sub EliminaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminaToolStripMenuItem.Click

        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Delete"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' Arms Change Num. It needs master rights when executed.
    ''' </summary>
    Private Sub MudaNúmeroDeDoocumentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MudaNúmeroDeDoocumentoToolStripMenuItem.Click

        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Change Num"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' Arms Convert. At execution the selected document must be type "G" and the operator a master.
    ''' </summary>
    Private Sub ComverteGuiaEmFaturaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComverteGuiaEmFaturaToolStripMenuItem.Click

        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Convert"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' Opens the purchase totals dialog straight away, with no row selection, then reloads the
    ''' grid.
    ''' </summary>
    Private Sub TotalDeComprasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TotalDeComprasToolStripMenuItem.Click
        Dim Dialog As New PCF281_Total_Compras
        Dialog.ShowDialog()
        Call Show_Data()
    End Sub

    ''' <summary>
    ''' Arms Recalc. At execution it recalculates the selected document by its F_NUMBER value and
    ''' then distributes costs.
    ''' </summary>
    Private Sub RecalculaDocumentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecalculaDocumentoToolStripMenuItem.Click

        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Recalc"

        mGridActive = True
    End Sub

#End Region

#Region "Context Menu - Procurar"

    ''' <summary>
    ''' Search handlers set mFindInd ("Num", "For" or "Date") and widen mForFiltro to "All" before
    ''' the dialog opens. The reloaded grid is therefore not limited by the type filter chosen
    ''' earlier. Number and date searches share PCFL84_Pesquisa and differ here only in mFindInd.
    ''' </summary>
    Private Sub NúmeroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NúmeroToolStripMenuItem.Click, miFindEnc2.Click
        mFindInd = "Num"
        mForFiltro = "All"
        Dim Dialog As New PCFL84_Pesquisa
        Dialog.ShowDialog()
        Call Show_Data()
    End Sub

    ''' <summary>
    ''' Supplier search uses a separate dialog, with mFindInd "For".
    ''' </summary>
    Private Sub FornecedorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FornecedorToolStripMenuItem.Click, miFindCli2.Click
        mFindInd = "For"
        mForFiltro = "All"
        Dim Dialog As New PCFL85_Pesquisa_Cliente
        Dialog.ShowDialog()
        Call Show_Data()
    End Sub


    Private Sub DataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataToolStripMenuItem.Click, miFindDate2.Click
        mFindInd = "Date"
        mForFiltro = "All"
        Dim Dialog As New PCFL84_Pesquisa
        Dialog.ShowDialog()
        Call Show_Data()
    End Sub

#End Region

#Region "Context Menu - Ordenar"

    ''' <summary>
    ''' Sort handlers set mSeq to 2 here, 3 for supplier and 1 for date. Each resets mPointer to 0
    ''' before Show_Data reloads the grid.
    ''' </summary>
    Private Sub NúmeroToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NúmeroToolStripMenuItem1.Click
        mSeq = 2
        mPointer = 0
        Call Show_Data()
    End Sub

    Private Sub FornecedorToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FornecedorToolStripMenuItem1.Click
        mSeq = 3
        mPointer = 0
        Call Show_Data()
    End Sub

    Private Sub DataToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataToolStripMenuItem1.Click
        mSeq = 1
        mPointer = 0
        Call Show_Data()
    End Sub

#End Region

#Region "Context Menu - Arquivo"

    ''' <summary>
    ''' Arms Docs. At execution it sets mCallFrom to "N" and opens the document list dialog for the
    ''' selected row.
    ''' </summary>
    Private Sub ArquivoElectrónicoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArquivoElectrónicoToolStripMenuItem.Click

        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Docs"

        mGridActive = True
    End Sub

#End Region

End Class
