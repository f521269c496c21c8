' Handles the menu, toolbar, grid and navigator events of the PCF770 list form. Menu keys mostly
' open modal dialogs. Grid keys either act at once or arm the grid: they store a pending action in
' mFunction and set mGridActive. Enter or a double-click then runs xDecideWhatToDo, which reads
' the selected row's record number and opens the matching dialog. Navigator events set filter
' fields and reset mPointer before Show_Data reloads the grid, so these handlers share their state
' through module-level fields.
Imports Apollo.ApolloAPI

Partial Public Class PCF770_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dispatches on e.Tool.Key through a chain of separate If blocks, each ending in Exit Sub, so
    ''' the first matching key wins. Only a key that matches none of them reaches the "not defined"
    ''' message at the end. Most branches open a form with ShowDialog, so the handler waits until
    ''' that dialog is closed before returning.
    ''' </summary>
    Private Sub MainMenu07_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu07.ToolClick

        If e.Tool.Key = "miUtilCalc" Then
            Dim f As New PCFCAL
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilAgenda" Then
            MsgBox("Lista de Endereços")
            Exit Sub
        End If

        If e.Tool.Key = "miUtilEmail" Then
            ' The email dialog opens only when the mOutlookInstalled string is anything other than
            ' "0".
            If mOutlookInstalled = "0" Then
                MsgBox("Esta opção necessita do MS Outlook instalado no seu computador", MsgBoxStyle.Critical)
                Exit Sub
            End If
            Dim f As New PCFEML
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilCalend" Then
            Dim f As New PCFCLD
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilProfile" Then
            Dim f As New PCFOPE_Profile
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilConfig" Then
            Dim f As New PCFCNF
            f.ShowDialog()
            ' After the configuration dialog closes, mSeq is set to 1 and mPointer to 0 before
            ' Show_Data, so the list is rebuilt from the start with whatever settings the dialog
            ' saved.
            mSeq = 1
            mPointer = 0
            Show_Data()
            Exit Sub
        End If

        If e.Tool.Key = "miDataDict" Then
            Dim f As New PCFDCT_Dicionario_de_Dados
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miInternetSpeed" Then
            Dim f As New PCFSYS_InternetSpeed
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miReportGen1" Then
            Dim f As New PCFUTL_Report_Gen1
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miSMS" Then
            Dim f As New PCFSYS_SMS
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilBonus" Then
            Exit Sub
        End If

        If e.Tool.Key = "miUtilInventario" Then
            Exit Sub
        End If

        If e.Tool.Key = "miUtilMelhores" Then
            Exit Sub
        End If

        If e.Tool.Key = "miUtilLangPort" Then
            ' Only the Portuguese key changes mLang; the other language keys show a message and
            ' repaint without touching it.
            mLang = "p"
            Refresh()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilLangEng" Then
            MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
            Refresh()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilLangFre" Then
            MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
            Refresh()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilLangSpa" Then
            MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
            Refresh()
            Exit Sub
        End If

        If e.Tool.Key = "miHelpManual" Then
            ' Opens the help file named by mHelpFile at its index page, with this form as the
            ' parent.
            Help.ShowHelp(Me, mHelpFile, HelpNavigator.Index)
            Exit Sub
        End If

        If e.Tool.Key = "miWebPage" Then
            System.Diagnostics.Process.Start("IExplore.exe", "www.vendor-site.example")
            Exit Sub
        End If

        If e.Tool.Key = "miHelpReadMe" Then
            MsgBox("Read me")
            Exit Sub
        End If

        If e.Tool.Key = "miHelpVersion" Then
            Dim f As New PCFVER
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miAddNewCli" Then
            Dim f As New NORVALIA_Novo
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miAddNewForn" Then
            Dim f As New PCFFOR_Novo
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miAddNewProd" Then
            Dim f As New PCFPRO_Novo
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseCli" Then
            Dim f As New NORVALIA
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseSupp" Then
            Dim f As New PCFFOR
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseProd" Then
            Dim f As New PCFPRO_Lista
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabFam" Then
            Dim f As New PCFTAB_Familias
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabVend" Then
            Dim f As New PCFTAB_Vendedores
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabWareh" Then
            Dim f As New PCFTAB_Armazens
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabDesc" Then
            Dim f As New PCFTAB_Descontos
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabMet" Then
            Dim f As New PCFTAB_Metodos_Pag
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabReg" Then
            Dim f As New PCFTAB_Regions
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabTipos" Then
            Dim f As New PCFTAB_Tipos_Cli
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabBan" Then
            Dim f As New PCFTAB_Bancos
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabMoe" Then
            Dim f As New PCFTAB_Moedas
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miHelpReadme" Then
            MsgBox("Read Me here")
            Exit Sub
        End If

        If e.Tool.Key = "miPrtPagar" Then
            ' mRepName is set before the dialog is created, so the report name is already in place
            ' while that dialog runs.
            mRepName = "Lista de Contas a Pagar"
            Dim f As New PCF700_Lista_CP
            f.ShowDialog()
            Exit Sub
        End If

        ' xLang is given the same text in four wordings and returns one of them; here it labels a
        ' key that no branch above handles.
        MsgBox(e.Tool.Key & xLang(" não definida", " not defined", "no esta definida", "???"))

    End Sub

    ''' <summary>
    ''' A double-click goes straight to xDecideWhatToDo, which does nothing unless a mode key has
    ''' armed the grid first.
    ''' </summary>
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        xDecideWhatTodo()
    End Sub

    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress

        Dim x As Short

        ' The character code is compared with Keys.Escape and Keys.Enter, whose numeric values
        ' equal the character codes of those keys (27 and 13).
        x = Asc(e.KeyChar)
        ' Escape disarms the grid and restores its idle look: no focus rectangle, no highlight and
        ' a LightGoldenrodYellow focus colour. This is the same reset that MouseUp and
        ' xDecideWhatToDo perform.
        If x = System.Windows.Forms.Keys.Escape Then
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub
        End If


        ' Allow using the "/" key to run the popup menu 
        If e.KeyChar = "/" Then
            Context770.Show(Me, New Point(550, 300))
            Exit Sub
        End If

        ' R and A open their dialogs immediately and reload the list afterwards. V, M, E and C
        ' below only arm the grid.
        If e.KeyChar = "R" Or e.KeyChar = "r" Then
            Dim f As New PCF710_Registo_de_Pagamento
            f.ShowDialog()
            Call Show_Data()
            Exit Sub
        End If

        If e.KeyChar = "A" Or e.KeyChar = "a" Then
            Dim f As New PCF720_Add_Item
            f.ShowDialog()
            Call Show_Data()
            Exit Sub
        End If

        ' V, M, E and C each set mFunction ("View", "Modify", "Delete", "CCorr"), apply the green
        ' focus style and set mGridActive. The action itself waits for Enter or a double-click on
        ' a row.
        If e.KeyChar = "V" Or e.KeyChar = "v" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "View"
            mGridActive = True
            Exit Sub
        End If

        If e.KeyChar = "M" Or e.KeyChar = "m" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Modify"
            mGridActive = True
            Exit Sub
        End If

        If e.KeyChar = "E" Or e.KeyChar = "e" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Delete"
            mGridActive = True
            Exit Sub
        End If

        If e.KeyChar = "P" Or e.KeyChar = "p" Then
            ' P shows SubMenu2 at the same fixed point used for the "/" context menu.
            SubMenu2.Show(Me, New Point(550, 300))
            Exit Sub
        End If
        If e.KeyChar = "C" Or e.KeyChar = "c" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "CCorr"
            mGridActive = True
            Exit Sub
        End If

        ' Enter acts only while the grid is armed; xDecideWhatToDo repeats this check itself.
        If x = System.Windows.Forms.Keys.Enter Then
            If mGridActive Then xDecideWhatToDo()
        End If

    End Sub

    Private Sub Grid1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Grid1.MouseUp
        ' A right-click cancels armed mode in the same way as Escape; when the grid is not armed
        ' it does nothing.
        If mGridActive And e.Button = Windows.Forms.MouseButtons.Right Then
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub

    ''' <summary>
    ''' The two paging keys are handled here. Every other key goes to the shared xToolBar1Click,
    ''' together with the toolbar, the context menu and this form.
    ''' </summary>
    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick

        If e.Tool.Key = "Pg Up" Then
            Call Page_Up()
            Exit Sub
        End If

        If e.Tool.Key = "Pg Dn" Then
            Call Page_Down()
            Exit Sub
        End If

        Call xToolBar1Click(Toolbar1, e.Tool.Key, Context770, Me)
    End Sub

    ''' <summary>
    ''' Runs the action held in mFunction on the current grid row and returns no value. For example,
    ''' after M and then Enter on a data row, the grid is disarmed, PCF722_Mod_Item opens modally,
    ''' and Show_Data reloads the list once it closes.
    ''' </summary>
    Private Function xDecideWhatToDo()
        If mGridActive Then
            ' Rows below Rows.Fixed are header rows. Leaving early keeps the grid armed, so the
            ' user can move to a data row and try again.
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            ' The last column holds the record number, which goes into mPointer1 for the dialogs
            ' and the CCorr lookup; column 1 supplies mTipoConta.
            mPointer1 = CDbl(Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1))
            mTipoConta = CStr(Grid1.GetData(Grid1.Row, 1))
            ' The grid is disarmed and its cursor hidden before any dialog opens, so a second
            ' Enter or double-click does not repeat the action.
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False
            ' Only Modify and Delete set this flag, so View and CCorr leave the list as it is.
            Dim mNeedsRefresh = False
            If mFunction = "Print" Then
            ElseIf mFunction = "Modify" Then
                Dim f As New PCF722_Mod_Item
                f.ShowDialog()
                mNeedsRefresh = True
            ElseIf mFunction = "View" Then
                Dim f As New PCF721_View_Item
                f.ShowDialog()
            ElseIf mFunction = "Delete" Then
                Dim f As New PCF723_Del_Item
                f.ShowDialog()
                mNeedsRefresh = True
            ElseIf mFunction = "CCorr" Then
                Dim mRow As Object
                ' CCorr finds the supplier in two steps. It opens fPCFPAY shared, goes to record
                ' mPointer1 and reads P_ACCOUNT, then opens fPCFFOR and seeks that account on the
                ' PCFFOR1 index tag.
                XUSE(fPCFPAY, "SHARE")
                ' Bof and Eof both true means the table has no records; it is closed before the
                ' message appears.
                If sx_Bof() And sx_Eof() Then
                    sx_Close()
                    MsgBox(xLang("Ficheiro vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                    Exit Function
                End If
                sx_Go(CInt(mPointer1))
                mRow = Trim(sx_GetString("P_ACCOUNT"))
                sx_Close()
                XUSE(fPCFFOR, "RW")
                sx_SetOrder(sx_TagArea("PCFFOR1"))
                sx_Seek(mRow)
                ' sx_Eof() = 0 means the seek found the account. Its record number is stored in
                ' mPointerP2 and mSeqP is set to 1 before PCFFOR_Conta_Corrente opens. The table
                ' is closed on both paths before any dialog or message.
                If sx_Eof() = 0 Then
                    mPointerP2 = sx_RecNo()
                    sx_Close()
                    mSeqP = 1
                    Dim f As New PCFFOR_Conta_Corrente
                    f.ShowDialog()
                Else
                    sx_Close()
                    MsgBox("Erro: não encontra fornecedor " & mRow, MsgBoxStyle.Critical)
                    Exit Function
                End If
            Else : MsgBox(mFunction & xLang(" não definida", " not defined", "no esta definida", "???"))
            End If
            If mNeedsRefresh Then
                Call Show_Data()
            End If
        End If
    End Function

    Public Function set_prompts(ByVal mLang As String)


    End Function


    Private Sub PCF770_Lista_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub

    ''' <summary>
    ''' Attaches a multi-line Portuguese hint to Grid1 that explains the "/" menu, the right-click
    ''' menu and the single-letter shortcuts.
    ''' </summary>
    Public Function xSetTooltips()
        Dim mTooltip As Object

        mTooltip = "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" & vbCrLf & _
        "ou então carregue na tecla direita do rato para ver esse menu. " & vbCrLf & _
        "Opcionalmente pode usar uma das teclas correspondentes às opções" & vbCrLf & _
        "a que já está habituado em versões anteriores do programa: F5, F6, F7" & vbCrLf & _
        "A=Adiciona, V=Visualiza, I=Imprime, P=Pesquisa, etc."
        ToolTip1.SetToolTip(Grid1, mTooltip)

    End Function


    ''' <summary>
    ''' Expanding a navigator group sets mPointer to 0 and mLast to "770", sets that group's filter
    ''' to "All" and stores a program code in m_next_prg; the form itself is not changed here. For
    ''' group text not listed, mGrupo and mPointer still change but m_next_prg keeps its old value.
    ''' Compras, Encomendas Forn and Pagamentos all reset the same mForFiltro.
    ''' </summary>
    Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) Handles eBar.AfterGroupExpand
        mGrupo = oGroup.Text
        mPointer = 0
        mLast = "770"
        If mGrupo = "Faturação" Then
            mInvFiltro = "All"
            m_next_prg = "PCF180"
            Exit Sub
        ElseIf mGrupo = "Encomendas Cli" Then
            mEncFiltro = "All"
            m_next_prg = "PCFL80"
            Exit Sub
        ElseIf mGrupo = "Orçamentos" Then
            mOrcFiltro = "All"
            m_next_prg = "PCFK80"
            Exit Sub
        ElseIf mGrupo = "Recebido" Then
            mRecFiltro = "All"
            m_next_prg = "PCF580"
            Exit Sub
        ElseIf mGrupo = "A Receber" Then
            mCRFiltro = "All"
            m_next_prg = "PCF590"
            Exit Sub
        ElseIf mGrupo = "Compras" Then
            mForFiltro = "All"
            m_next_prg = "PCF280"
            Exit Sub
        ElseIf mGrupo = "Encomendas Forn" Then
            mForFiltro = "All"
            m_next_prg = "PCFF80"
            Exit Sub
        ElseIf mGrupo = "Pagamentos" Then
            mForFiltro = "All"
            m_next_prg = "PCF780"
            Exit Sub
        ElseIf mGrupo = "A Pagar" Then
            mCPFiltro = "All"
            m_next_prg = "PCF770"
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Maps the clicked node's text to an mCPFiltro code: Todas gives "All", Fornecedores "F",
    ''' Letras "L" and Diversos "D". Any other text keeps the previous filter, but mPointer is still
    ''' reset to 0 and the list reloads.
    ''' </summary>
    Private Sub eBar_NodeMouseClick(ByVal e As System.EventArgs, ByVal oNode As PureComponents.Navigator.Node) Handles eBar.NodeMouseClick
        Dim mText As Object

        mText = oNode.Text
        mPointer = 0
        If mText = "Todas" Then
            mCPFiltro = "All"
        ElseIf mText = "Fornecedores" Then
            mCPFiltro = "F"
        ElseIf mText = "Letras" Then
            mCPFiltro = "L"
        ElseIf mText = "Diversos" Then
            mCPFiltro = "D"
        End If
        Call Show_Data()
    End Sub

    ''' <summary>
    ''' Does the same as pressing A in the grid: opens PCF720_Add_Item, then reloads the list.
    ''' </summary>
    Private Sub miAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAdd.Click
        Dim f As New PCF720_Add_Item
        f.ShowDialog()
        Call Show_Data()
    End Sub

End Class
