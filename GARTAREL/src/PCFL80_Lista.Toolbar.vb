' Handles the list form's main menu and the grid's keyboard and double-click input. Most menu
' items open another form modally with ShowDialog, so the handler waits until that form closes.
' Many branches first set shared variables such as mFunction, mSubFunction, mSubFunction1,
' mCallFrom or mTabela, and the form is created after them; keep that order. Some grid keys act at
' once. Others only arm an action: they store its name in mFunction, set mGridActive and restyle
' the grid focus, and a later Enter or double-click calls xDecideWhatToDo.
Imports FarPoint.Win.Spread
Imports FarPoint.Excel
Imports C1.Win.C1FlexGrid
Imports Infragistics.Win.UltraWinToolbars
Imports System.Windows.Forms.MenuItem

Partial Class PCFL80_Lista
    Inherits System.Windows.Forms.Form

    'Tool Click on Main Menu
    Private Sub MainMenu0L_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu0L.ToolClick
        ' Each branch compares e.Tool.Key with one literal key, and most open one form modally. A
        ' key that matches no branch reaches the final Else and is reported to the user.
        If e.Tool.Key = "miUtilCalc" Then
            Dim mMod As New PCFCAL
            mMod.ShowDialog()

        ElseIf e.Tool.Key = "miUtilMessage" Then
            Dim xMod As New PCFSYS_Nova_Mensagem
            xMod.ShowDialog()
            Exit Sub

            'Email
        ElseIf e.Tool.Key = "miUtilEmail" Then
            ' mOutlookInstalled is compared as the string "0". Only that value blocks the e-mail
            ' form with a critical message; any other value opens PCFEML.
            If mOutlookInstalled = "0" Then
                MsgBox("Esta opção necessita do MS Outlook instalado no seu computador", MsgBoxStyle.Critical)
            Else
                Dim xMod As New PCFEML
                xMod.ShowDialog()
            End If
            Exit Sub

            'Messages
        ElseIf e.Tool.Key = "miUtilMessage" Then
            Dim xMod As New PCFSYS_Nova_Mensagem
            xMod.ShowDialog()

            'Calendar
        ElseIf e.Tool.Key = "miUtilCalend" Then
            Dim xMod As New PCFCLD
            xMod.ShowDialog()

            'Your Profile
        ElseIf e.Tool.Key = "miUtilProfile" Then
            Dim xMod As New PCFOPE_Profile
            xMod.ShowDialog()

            'Configurations
        ElseIf e.Tool.Key = "miUtilConfig" Then
            Dim xMod As New PCFCNF
            xMod.ShowDialog()
            ' Runs only after the configuration dialog has closed. mSeq is set to 1 and mPointer
            ' to 0 before Show_Data reloads the list, so the reload starts from these values
            ' rather than from what they held before.
            mSeq = 1
            mPointer = 0
            Show_Data()
            Exit Sub

            'Data Dictionary
        ElseIf e.Tool.Key = "midataDict" Then
            Dim xMod As New PCFDCT_Dicionario_de_Dados
            xMod.ShowDialog()

            'Test Internet Speed
        ElseIf e.Tool.Key = "miInternetSpeed" Then
            Dim xMod As New PCFSYS_InternetSpeed
            xMod.ShowDialog()

            'Ad hoc reports
        ElseIf e.Tool.Key = "miReportGen1" Then
            Dim xMod As New PCFUTL_Report_Gen1
            xMod.ShowDialog()

            'SMS
        ElseIf e.Tool.Key = "miSMS" Then
            Dim xMod As New PCFSYS_SMS
            xMod.ShowDialog()

            'miUtilLangPort
        ElseIf e.Tool.Key = "miUtilLangPort" Then
            ' Only this language item changes the shared mLang value. The other three language
            ' items show a notice and leave mLang as it was. Refresh repaints the form but does
            ' not reload grid data.
            mLang = "p"
            Me.Refresh()

            'miUtilLangEng
        ElseIf e.Tool.Key = "miUtilLangEng" Then
            MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
            Me.Refresh()

            'miUtilLangFre
        ElseIf e.Tool.Key = "miUtilLangFre" Then
            MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
            Me.Refresh()

            'miUtilLangSpa
        ElseIf e.Tool.Key = "miUtilLangSpa" Then
            MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
            Me.Refresh()

            'miHelpManual
        ElseIf e.Tool.Key = "miHelpManual" Then
            ' Opens the help file named in mHelpFile on its index tab, with this form as parent.
            Help.ShowHelp(Me, mHelpFile, HelpNavigator.Index)

            'Web Page
        ElseIf e.Tool.Key = "miWebPage" Then
            Dim webPage As String
            webPage = "www.softwarehouse.example"
            ' Starts the browser executable by name with the page as its argument. This relies on
            ' Windows resolving IExplore.exe when the process starts.
            Process.Start("IExplore.exe", webPage)

            'miHelpReadMe
        ElseIf e.Tool.Key = "miHelpReadMe" Then
            MsgBox("Read me")

            'miHelpVersion
        ElseIf e.Tool.Key = "miHelpVersion" Then
            Dim xMod As New PCFVER
            xMod.ShowDialog()

            'Your Profile
        ElseIf e.Tool.Key = "miUtilProfile" Then
            Dim xMod As New PCFOPE_Profile
            xMod.ShowDialog()

            'miAddNewCli
        ElseIf e.Tool.Key = "miAddNewCli" Then
            Dim xMod As New NORVALIA_Novo
            xMod.ShowDialog()

            'miAddNewForn
        ElseIf e.Tool.Key = "miAddNewForn" Then
            Dim xMod As New PCFFOR_Novo
            xMod.ShowDialog()

            'miAddNewProd
        ElseIf e.Tool.Key = "miAddNewProd" Then
            Dim xMod As New PCFPRO_Novo
            xMod.ShowDialog()

            'Clientes
        ElseIf e.Tool.Key = "miBaseCli" Then
            Dim xMod As New NORVALIA
            xMod.ShowDialog()

            'Fornecedores
        ElseIf e.Tool.Key = "miBaseSupp" Then
            Dim xMod As New PCFFOR
            xMod.ShowDialog()

            'Produtos
        ElseIf e.Tool.Key = "miBaseProd" Then
            Dim xMod As New PCFPRO_Lista
            xMod.ShowDialog()

            'Base - Familias
        ElseIf e.Tool.Key = "miBaseTabFam" Then
            Dim xMod As New PCFTAB_Familias
            xMod.ShowDialog()

            'Base - Vendedores
        ElseIf e.Tool.Key = "miBaseTabVend" Then
            Dim xMod As New PCFTAB_Vendedores
            xMod.ShowDialog()

            'Base - Armazens
        ElseIf e.Tool.Key = "miBaseTabWareh" Then
            Dim xMod As New PCFTAB_Armazens
            xMod.ShowDialog()

            'Base - Descontos
        ElseIf e.Tool.Key = "miBaseTabDesc" Then
            ' mCallFrom is set to "X" before the discounts form is created. This branch leaves
            ' mSubFunction as it is, unlike the client and supplier discount items below.
            mCallFrom = "X"
            Dim xMod As New PCFTAB_Descontos
            xMod.ShowDialog()

            'Base - Metodos de Pagamento
        ElseIf e.Tool.Key = "miBaseTabMet" Then
            Dim xMod As New PCFTAB_Metodos_Pag
            xMod.ShowDialog()

            'Descontos de Cliente
        ElseIf e.Tool.Key = "miBaseDesctCli" Then
            mCallFrom = "X"
            ' mSubFunction "C" here and "F" in the supplier branch are the only difference between
            ' the two discount items; both open the same PCFTAB_Descontos form.
            mSubFunction = "C"
            Dim xMod As New PCFTAB_Descontos
            xMod.ShowDialog()

            'Descontos de Fornecedor
        ElseIf e.Tool.Key = "miBaseDesctForn" Then
            mCallFrom = "X"
            mSubFunction = "F"
            Dim xMod As New PCFTAB_Descontos
            xMod.ShowDialog()

            'Base - Regions
        ElseIf e.Tool.Key = "miBaseTabReg" Then
            Dim xMod As New PCFTAB_Regions
            xMod.ShowDialog()

            'Base - Tipos de Clientes
        ElseIf e.Tool.Key = "miBaseTabTipos" Then
            Dim xMod As New PCFTAB_Tipos_Cli
            xMod.ShowDialog()

            'Base - Bancos
        ElseIf e.Tool.Key = "miBaseTabBan" Then
            Dim xMod As New PCFTAB_Bancos
            xMod.ShowDialog()

            'Base - Moedas
        ElseIf e.Tool.Key = "miBaseTabMoe" Then
            Dim xMod As New PCFTAB_Moedas
            xMod.ShowDialog()

            'Base - Departamentos
        ElseIf e.Tool.Key = "miBaseTabDept" Then
            Dim xMod As New PCFTAB_Departamentos
            xMod.ShowDialog()

            'Base - Referencias
        ElseIf e.Tool.Key = "miBaseTabRefs" Then
            Dim xMod As New PCFTAB_Referencias
            xMod.ShowDialog()

            'Tipos de Obra
        ElseIf e.Tool.Key = "miBaseTabTiposdeObra" Then
            ' mTabela chooses which table the shared PCFTAB_Tabelas form works on. "G" is used for
            ' works types, "M" for reasons and "X" for the generic tables, and it must be set
            ' before the form is created.
            mTabela = "G"
            Dim xMod As New PCFTAB_Tabelas
            xMod.ShowDialog()

            'Base - Motivos
        ElseIf e.Tool.Key = "miBaseTabMotivos" Then
            mTabela = "M"
            Dim xMod As New PCFTAB_Tabelas
            xMod.ShowDialog()

            'Base - Tabelas Genericas
        ElseIf e.Tool.Key = "miBaseTabGenericos" Then
            mTabela = "X"
            Dim xMod As New PCFTAB_Tabelas
            xMod.ShowDialog()

            'Capacidades
        ElseIf e.Tool.Key = "miCapacidades" Then
            Dim xMod As New PCFTAB_Capacidades
            xMod.ShowDialog()

            'Codigos de Barras
        ElseIf e.Tool.Key = "miBarras" Then
            Dim xMod As New PCFTAB_Codigos_de_Barra
            xMod.ShowDialog()

            'miHelpReadme
        ElseIf e.Tool.Key = "miHelpReadme" Then
            MsgBox("Read Me here")

            'Encomendas Novas
        ElseIf e.Tool.Key = "miEncPend" Then
            ' The order list PCFL32S and the item list PCFMAP_L33_Itens_Encomendas_Sel share one
            ' mFunction value per view. "Pendentes", "Todas", "Atrazadas" and "Completas" each
            ' appear in one order branch and one item branch.
            mFunction = "Pendentes"
            Dim xMod As New PCFL32S
            xMod.ShowDialog()

            'Ver Itens Pendentes
        ElseIf e.Tool.Key = "miitemsPend" Then
            mFunction = "Pendentes"
            Dim xMod As New PCFMAP_L33_Itens_Encomendas_Sel
            xMod.ShowDialog()

            'Encomendas Todos
        ElseIf e.Tool.Key = "miEncAll" Then
            mFunction = "Todas"
            Dim xMod As New PCFL32S
            xMod.ShowDialog()

            'Ver Itens All
        ElseIf e.Tool.Key = "miitemsAll" Then
            mFunction = "Todas"
            Dim xMod As New PCFMAP_L33_Itens_Encomendas_Sel
            xMod.ShowDialog()

            'Encomendas Atrazadas
        ElseIf e.Tool.Key = "miEncLate" Then
            mFunction = "Atrazadas"
            Dim xMod As New PCFL32S
            xMod.ShowDialog()

            'Ver Itens Atrazadas
        ElseIf e.Tool.Key = "miitemsLate" Then
            mFunction = "Atrazadas"
            Dim xMod As New PCFMAP_L33_Itens_Encomendas_Sel
            xMod.ShowDialog()

            'Encomendas Completas
        ElseIf e.Tool.Key = "miEncComp" Then
            mFunction = "Completas"
            Dim xMod As New PCFL32S
            xMod.ShowDialog()

            'Ver Itens Completas
        ElseIf e.Tool.Key = "miitemsComp" Then
            mFunction = "Completas"
            Dim xMod As New PCFMAP_L33_Itens_Encomendas_Sel
            xMod.ShowDialog()

            'Wait Proccess
        ElseIf e.Tool.Key = "miWaitProc" Then
            ' mSubFunction1 is cleared here so that PCFL34_Aguarda_Processa does not receive
            ' "Bob", "Pec" or "Other" left over from an earlier ordering item.
            mFunction = "Print"
            mSubFunction1 = ""
            Dim xMod As New PCFL34_Aguarda_Processa
            xMod.ShowDialog()

            'Items to Order Bob
        ElseIf e.Tool.Key = "miPedBob" Then
            ' Trim removes surrounding spaces before mContrib is compared with the fixed value.
            ' Only on a match are mFunction and mSubFunction1 set and the form opened. Otherwise a
            ' three-line message is built in mMsg, shown, and no other shared value changes.
            If Trim(mContrib) = "500000000" Then
                mFunction = "Pedidos"
                mSubFunction1 = "Bob"
                Dim xMod As New PCFL81_Podem_Ser_Entregues
                xMod.ShowDialog()
            Else
                mMsg = "Esta opção é especial e destina-se unicamente a clientes com Gestão de Bobines." & vbCrLf
                mMsg = mMsg & "Use, mas sem garantia que cubra as necessidades da sua Empresa." & vbCrLf
                mMsg = mMsg & "Customização é possível de acordo com as necessidades do Cliente."
                MsgBox(mMsg, MsgBoxStyle.Information)
            End If
            Exit Sub


            'Items to Order PEÇAS
        ElseIf e.Tool.Key = "miPedPeças" Then
            If Trim(mContrib) = "500000000" Then
                mFunction = "Pedidos"
                ' Uses the same check and the same form as the branch above; only mSubFunction1
                ' differs, "Pec" instead of "Bob".
                mSubFunction1 = "Pec"
                Dim xMod As New PCFL81_Podem_Ser_Entregues
                xMod.ShowDialog()
            Else
                mMsg = "Esta opção é especial e destina-se unicamente a clientes com Gestão de Bobines." & vbCrLf
                mMsg = mMsg & "Use, mas sem garantia que cubra as necessidades da sua Empresa." & vbCrLf
                mMsg = mMsg & "Customização é possível de acordo com as necessidades do Cliente."
                MsgBox(mMsg, MsgBoxStyle.Information)
            End If
            Exit Sub

            'Items to Order Other
        ElseIf e.Tool.Key = "miPedOther" Then
            ' The in-development notice is shown first, but the branch then still sets mFunction
            ' and mSubFunction1 to "Other" and opens the form. No mContrib check is applied here.
            mMsg = "Opção em desenvolvimento!"
            MsgBox(mMsg, MsgBoxStyle.Information)

            mFunction = "Pedidos"
            mSubFunction1 = "Other"
            Dim xMod As New PCFL81_Podem_Ser_Entregues
            xMod.ShowDialog()

            'Verify Orders
        ElseIf e.Tool.Key = "miVerifyOrders" Then
            Dim xMod As New PCFL30_Verify_Orders
            xMod.ShowDialog()

        Else
            ' The key is shown followed by the text that xLang chooses from four variants, one per
            ' language.
            MsgBox(e.Tool.Key & xLang(" não definida", " not defined", "no esta definida", "???"))
        End If
    End Sub

    'Double Click the Grid
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        ' A double-click calls xDecideWhatToDo without checking mGridActive, unlike Enter in the
        ' key handler below.
        xDecideWhatToDo()
    End Sub

    ''' <summary>
    ''' Reads single keys typed on the grid. Letters are matched in both cases by testing the upper
    ''' and lower character explicitly.
    ''' </summary>
    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        ' Asc returns the character code. Escape gives 27 and Enter gives 13, which are the same
        ' numbers as Keys.Escape and Keys.Enter, so comparing the code with those enum values
        ' works.
        Dim kAsc As Short = Asc(e.KeyChar)
        If kAsc = Keys.Escape Then 'Escape
            ' Disarms any pending action and sets the grid back to no focus rectangle, no
            ' highlight and a light yellow focus colour. mFunction keeps its last value, but Enter
            ' will not act while mGridActive is False.
            mGridActive = False
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub
        ElseIf e.KeyChar = "/" Then
            ' The context menu opens at a fixed point relative to the form, not at the mouse or
            ' the current cell; the V and P menus do the same.
            ContextL80X.Show(Me, New Point(550, 300))
        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then
            ' For a new entry, mFunction is set to "Add New" and mPointer1 to 0 before PCFL11
            ' opens. Show_Data reloads the grid only after that dialog has closed.
            mFunction = "Add New"
            mPointer1 = 0
            Dim xMod As New PCFL11
            xMod.ShowDialog()
            Show_Data()
        ElseIf (e.KeyChar = "V") Or (e.KeyChar = "v") Then
            SubMenu1.Show(Me, New Point(550, 300))
        ElseIf (e.KeyChar = "I") Or (e.KeyChar = "i") Then
            ' I, W, L, C and N all arm an action in the same way: visible highlight, a solid focus
            ' rectangle and a green focus colour. Each stores its own action name in mFunction;
            ' nothing runs until Enter or a double-click.
            Grid1.HighLight = HighLightEnum.Always
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Print Enc"
            mGridActive = True
        ElseIf (e.KeyChar = "W") Or (e.KeyChar = "w") Then
            Grid1.HighLight = HighLightEnum.Always
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Print Word"
            mGridActive = True
        ElseIf (e.KeyChar = "L") Or (e.KeyChar = "l") Then
            Grid1.HighLight = HighLightEnum.Always
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Delete"
            mGridActive = True
        ElseIf (e.KeyChar = "C") Or (e.KeyChar = "c") Then
            Grid1.HighLight = HighLightEnum.Always
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Change Client"
            mGridActive = True
        ElseIf (e.KeyChar = "N") Or (e.KeyChar = "n") Then
            Grid1.HighLight = HighLightEnum.Always
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Notes"
            mGridActive = True

            'Total Encomenda
        ElseIf (e.KeyChar = "T") Or (e.KeyChar = "t") Then
            ' Opens the totals form right away and does not change mFunction or mGridActive, so an
            ' armed action stays armed.
            Dim xMod As New PCFL86_TotEnc
            xMod.ShowDialog()
        ElseIf (e.KeyChar = "P") Or (e.KeyChar = "p") Then
            SubMenu2.Show(Me, New Point(550, 300))
        ElseIf kAsc = Keys.Enter Then
            ' Enter acts only while an action is armed. For example, L and then Enter calls
            ' xDecideWhatToDo with mFunction set to "Delete", while Enter after Escape does
            ' nothing.
            If mGridActive Then
                xDecideWhatToDo()
            End If
        End If

    End Sub

End Class
