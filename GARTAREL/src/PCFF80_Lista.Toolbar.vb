' Routes the form's menu, toolbar, grid keyboard and mouse events to their actions. Most menu keys
' open a modal dialog with ShowDialog, so the list form waits until that dialog closes, and a few
' first set shared fields such as mCallFrom, mSubFunction or mTabela. Grid keys E, M and R arm a
' pending action by storing its name in mFunction, setting mGridActive and highlighting the
' focused cell. Enter or a double-click then calls xDecideWhatToDo, while Escape or a right-click
' disarms the grid. Paging keys are handled here and other toolbar keys go to xToolBar1Click.
Imports System.Math
Imports C1.Win.C1FlexGrid

Partial Public Class PCFF80_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dispatches on the tool's Key string, so matching is exact and case-sensitive; a menu key
    ''' with no Case here falls through to Case Else.
    ''' </summary>
    Private Sub MainMenu0F_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu0F.ToolClick
        Select Case e.Tool.Key

                '************
                '* UTILITIES
                '************
                '- Calculadora
            Case "miUtilCalc"
                Dim miCalc As New PCFCAL
                miCalc.ShowDialog()

                '- Email
            Case "miUtilEmail"
                ' mOutlookInstalled is compared as a string, so only the exact text "0" blocks the
                ' email dialog and any other value opens it.
                If mOutlookInstalled = "0" Then
                    MsgBox("Esta opção necessita do MS Outlook instalado no seu computador", MsgBoxStyle.Critical)
                Else
                    Dim miEmail As New PCFEML
                    miEmail.ShowDialog()
                End If

                '- Calendario
            Case "miUtilCalend"
                Dim miCal As New PCFCLD
                miCal.ShowDialog()
                '- Profile
            Case "miUtilProfile"
                Dim miProfile As New PCFOPE_Profile
                miProfile.ShowDialog()
                '- Miscelânios -Configuração
            Case "miUtilConfig"
                Dim mfrm As New PCFCNF
                mfrm.ShowDialog()
                ' After the configuration dialog closes, mSeq is set to 1 and mPointer to 0 before
                ' Show_Data runs, so the list is redrawn from those starting values rather than
                ' from the position held before the dialog opened.
                mSeq = 1
                mPointer = 0
                Show_Data()

                '- Dicionário de Dados
            Case "miDataDict"
                Dim miDct As New PCFDCT_Dicionario_de_Dados
                miDct.ShowDialog()

                '- Verificação de velocidade da internet
            Case "miInternetSpeed"
                Dim miSpeed As New PCFSYS_InternetSpeed
                miSpeed.ShowDialog()


                '- Report Generator
            Case "miReportGen1"
                Dim miReportGen1 As New PCFUTL_Report_Gen1
                miReportGen1.ShowDialog()

            Case "miEncBob"
                Dim Bobines As New PCFF81_Enc_Bobines
                Bobines.ShowDialog()
            Case "miEncPec"
                MsgBox("Lista de Encomenda Pendentes ainda não está implementado")

            Case "miEncOutros"
                MsgBox("Lista de Encomenda Pendentes Outros a não está implementado")
                'Modificação de Língua para Português
            Case "miUtilLangPort"
                ' Picking Portuguese sets mLang to "p", and Refresh then repaints the form.
                mLang = "p"
                Me.Refresh()

            Case "miUtilLangEng"
                MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
                Me.Refresh()
            Case "miUtilLangFre"
                MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
                Me.Refresh()
            Case "miUtilLangSpa"
                MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
                Me.Refresh()

                '************
                '* HELP
                '************

                ' Help Files - Help About
            Case "miHelpManual"
                ' Opens the help file named by mHelpFile at its index through the Windows Forms
                ' Help class.
                Help.ShowHelp(Me, mHelpFile, HelpNavigator.Index)

                ' Internet WebPage
            Case "miWebPage"
                ' Starts Internet Explorer as a separate process with the vendor site as its
                ' argument; the call returns without waiting for the browser.
                Process.Start("IExplore.exe", "www.vendor.example")

                '- Help Files - ReadMe
            Case "miHelpReadMe"
                MsgBox("Read me")


                '- Help Files - Version
            Case "miHelpVersion"
                Dim mver As New PCFVER
                mver.ShowDialog()


            Case "miUtilProfile"
                Dim mprofile As New PCFOPE_Profile
                mprofile.ShowDialog()

            Case "miAddNewCli"
                Dim miCliNovo As New NORVALIA_Novo
                miCliNovo.ShowDialog()

            Case "miAddNewForn"
                Dim miFAddNew As New PCFFOR_Novo
                miFAddNew.ShowDialog()

            Case "miAddNewProd"
                Dim miFeAddNew As New PCFPRO_Novo
                miFeAddNew.ShowDialog()

            Case "miPrtDocs"
                MsgBox("Ainda não está implementado", MsgBoxStyle.Critical)
            Case "miPrtItems"
                MsgBox("Ainda não está implementado", MsgBoxStyle.Critical)
            Case "miPrtVendas1"
                MsgBox("Ainda não está implementado", MsgBoxStyle.Critical)
            Case "miPrtVendas2"
                MsgBox("Ainda não está implementado", MsgBoxStyle.Critical)

            Case "miBaseCli"
                Dim miC As New NORVALIA
                miC.ShowDialog()

            Case "miBaseSupp"
                Dim miF As New PCFFOR
                miF.ShowDialog()

            Case "miBaseProd"
                Dim miP As New PCFPRO_Lista
                miP.ShowDialog()

            Case "miBaseTabFam"
                Dim miFamilias As New PCFTAB_Familias
                miFamilias.ShowDialog()

            Case "miBaseTabVend"
                Dim miVendedores As New PCFTAB_Vendedores
                miVendedores.ShowDialog()

            Case "miBaseTabWareh"
                Dim miArmazens As New PCFTAB_Armazens
                miArmazens.ShowDialog()

            Case "miBaseTabDesc"
                ' mCallFrom is set to "X" before the discounts form is created and shown, so the
                ' value is already in place for the whole life of that dialog.
                mCallFrom = "X"
                Dim miDescontos As New PCFTAB_Descontos
                miDescontos.ShowDialog()

            Case "miBaseTabMet"
                Dim miMetodos As New PCFTAB_Metodos_Pag
                miMetodos.ShowDialog()

            Case "miBaseDesctCli"
                ' The client and supplier discount entries open the same PCFTAB_Descontos form and
                ' differ only in mSubFunction, "C" here and "F" in the next case; both set
                ' mCallFrom to "X" first.
                mCallFrom = "X"
                mSubFunction = "C"
                Dim miDescontos As New PCFTAB_Descontos
                miDescontos.ShowDialog()

            Case "miBaseDesctForn"
                mCallFrom = "X"
                mSubFunction = "F"
                Dim miDescontos As New PCFTAB_Descontos
                miDescontos.ShowDialog()


            Case "miBaseTabReg"
                Dim miRegions As New PCFTAB_Regions
                miRegions.ShowDialog()

            Case "miBaseTabTipos"
                Dim miTypes As New PCFTAB_Tipos_Cli
                miTypes.ShowDialog()

            Case "miBaseTabBan"
                Dim miBanks As New PCFTAB_Bancos
                miBanks.ShowDialog()

            Case "miBaseTabMoe"
                Dim miBanks As New PCFTAB_Moedas
                miBanks.ShowDialog()

            Case "miBaseTabDept"
                Dim miBanks As New PCFTAB_Departamentos
                miBanks.ShowDialog()

            Case "miBaseTabRefs"
                Dim miBanks As New PCFTAB_Referencias
                miBanks.ShowDialog()

            Case "miBaseTabTiposdeObra"
                ' Three entries share PCFTAB_Tabelas and differ only in mTabela: "G" here, then
                ' "M" and "X" in the next two cases. Each sets the field before the form is
                ' constructed.
                mTabela = "G"
                Dim miTab As New PCFTAB_Tabelas
                miTab.ShowDialog()

            Case "miBaseTabMotivos"
                mTabela = "M"
                Dim miTab As New PCFTAB_Tabelas
                miTab.ShowDialog()

            Case "miBaseTabGenericos"
                mTabela = "X"
                Dim miTab As New PCFTAB_Tabelas
                miTab.ShowDialog()

            Case "miCapacidades"
                Dim miCap As New PCFTAB_Capacidades
                miCap.ShowDialog()

                '*** OPERATIONS ***
            Case "miHelpReadme"
                MsgBox("Read Me")
            Case "miPendEnc"
                MsgBox("Imprime Encomendas Pendentes ainda não está implementado", MsgBoxStyle.Critical)
            Case "miPendItens"
                MsgBox("Imprime Itens de Encomendas Pendentes ainda não está implementado", MsgBoxStyle.Critical)
            Case "miClosedEnc"
                MsgBox("Imprime Encomendas Completas ainda não está implementado", MsgBoxStyle.Critical)
            Case "miClosedItens"
                MsgBox("Imprime Itens de Encomendas Completas ainda não está implementado", MsgBoxStyle.Critical)
            Case "miAllEnc"
                MsgBox("Imprime Todas as Encomendas ainda não está implementado", MsgBoxStyle.Critical)
            Case "miAllItens"
                MsgBox("Imprime Itens de Todas as Encomendas ainda não está implementado", MsgBoxStyle.Critical)
            Case "miPrazos"
                MsgBox("Imprime Mapa de Gestão de Prazos ainda não está implementado", MsgBoxStyle.Critical)
            Case "miCompras"
                MsgBox("Imprime Mapa de Sugestão de Compras ainda não está implementado", MsgBoxStyle.Critical)
            Case "miAtrazoEnc"
                MsgBox("Imprime Encomendas Atrazadas ainda não está implementado", MsgBoxStyle.Critical)
            Case "miAtrazoItens"
                MsgBox("Imprime Itens de Encomendas Atrazadas ainda não está implementado", MsgBoxStyle.Critical)
            Case "miExcesso"
                MsgBox("Imprime Mapa de Entregas em Excesso ainda não está implementado", MsgBoxStyle.Critical)
            Case "miPrevistas"
                MsgBox("Imprime Mapa de Entregas Previstas ainda não está implementado", MsgBoxStyle.Critical)
            Case "miControlo"
                Dim miControl As New PCFF79_Controlo_de_Encomendas
                miControl.ShowDialog()

            Case Else
                ' Any key without a Case shows the key followed by the text returned by
                ' Dranovik1.xLang, which is given Portuguese, English and Spanish texts plus a
                ' fourth placeholder.
                MsgBox(e.Tool.Key & Dranovik1.xLang(" não definida", " not defined", "no esta definida", "???"))

        End Select
    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        ' A double-click calls xDecideWhatToDo whether or not a grid action has been armed with E,
        ' M or R; the Enter path in Grid1_KeyPress checks mGridActive first.
        xDecideWhatToDo()
    End Sub

    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        Dim KeyAscii As Short

        ' Asc gives the character code, which is compared with Keys values: Escape is 27 as both
        ' the character and Keys.Escape, and the Enter character is 13, the same as Keys.Enter.
        KeyAscii = Asc(e.KeyChar)
        ' Escape disarms the grid. mGridActive becomes False, and the focus rectangle, highlight
        ' and focus colour return to the idle look that Grid1_MouseUp also restores.
        If KeyAscii = Keys.Escape Then
            mGridActive = False
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.LightGoldenrodYellow
            Exit Sub
        End If

        '* Main
        If e.KeyChar = "/" Then
            ' The popup menus open at the fixed point 550, 300 in the form's coordinates, not at
            ' the mouse position or the current cell.
            ContextF80.Show(Me, New Point(550, 300))
            Exit Sub
        End If

        '**** Shortcut ****
        '* New Order
        If e.KeyChar = "A" Or e.KeyChar = "a" Then

            ' A opens the new-order dialog directly and leaves mGridActive and mFunction
            ' unchanged.
            Dim mf11_Nova_Encomenda As New PCFF11_Nova_Encomenda
            mf11_Nova_Encomenda.ShowDialog()

            Exit Sub
        End If

        '* View
        If e.KeyChar = "V" Or e.KeyChar = "v" Then
            SubMenu1.Show(Me, New Point(550, 300))

            Exit Sub
        End If

        '* Delete Rows
        If e.KeyChar = "E" Or e.KeyChar = "e" Then
            ' E, M and R all arm the grid the same way: they highlight the focused cell, draw a
            ' solid focus rectangle on a dark sea green background, then record the action text in
            ' mFunction and set mGridActive. The action itself runs later, when Enter or a
            ' double-click reaches xDecideWhatToDo.
            Grid1.HighLight = HighLightEnum.WithFocus
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            ' "Delete", "Change Supplier" and "Recalc" are the only values this file stores in
            ' mFunction, so any code comparing it must use exactly these spellings.
            mFunction = "Delete"
            mGridActive = True
            Exit Sub
        End If

        '* Change Supplier Order F48
        If e.KeyChar = "M" Or e.KeyChar = "m" Then
            Grid1.HighLight = HighLightEnum.WithFocus
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Change Supplier"
            mGridActive = True
            Exit Sub
        End If

        '* Recalc
        If e.KeyChar = "R" Or e.KeyChar = "r" Then
            Grid1.HighLight = HighLightEnum.WithFocus
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Recalc"
            mGridActive = True
            Exit Sub
        End If

        '* Print
        If e.KeyChar = "P" Or e.KeyChar = "p" Then

            SubMenu2.Show(Me, New Point(550, 300))
            Exit Sub
        End If

        ' Enter runs the pending action only while the grid is armed; in idle mode it does
        ' nothing. Because each letter check exits early and overwrites mFunction, pressing E,
        ' then M, then Enter runs with mFunction holding "Change Supplier".
        If KeyAscii = Keys.Enter AndAlso mGridActive = True Then
            xDecideWhatToDo()
        End If
    End Sub

    Private Sub Grid1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Grid1.MouseUp
        ' Releasing the right button cancels an armed action and undoes the same display changes
        ' as Escape; when nothing is armed it changes nothing.
        If mGridActive = True And e.Button = MouseButtons.Right Then
            mGridActive = False
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.LightGoldenrodYellow
        End If
    End Sub

    Private Sub Toolbar1_ToolClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        ' Pg Up and Pg Dn go to this form's paging routines. Every other key is passed to
        ' xToolBar1Click together with the toolbar, the ContextF80 menu and the form itself.
        Select Case e.Tool.Key
            Case "Pg Up"
                Page_Up()
            Case "Pg Dn"
                Page_Down()
            Case Else
                Call xToolBar1Click(Toolbar1, e.Tool.Key, ContextF80, Me)
        End Select

    End Sub

End Class
