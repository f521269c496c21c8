' Routes this list form's menu, toolbar, keyboard and mouse input to dialogs and list actions.
' Most menu items simply open another form modally, and some first set shared values such as
' mCallFrom, mSubFunction or mTabela for that form to see. Row actions work in two steps: a key or
' toolbar button stores an action name in mFunction, sets mGridActive and highlights the grid.
' Enter then calls xDecideWhatToDo, and a double-click on the grid calls it at any time. Escape or
' a right-click clears mGridActive and restores the normal grid style. Show_Data reloads the list
' after changes that affect it.
Option Explicit On

Imports GARTAREL.Dranovik1
Imports Infragistics.Win.UltraWinGrid
Imports GARTAREL.SqlHelper
Imports System.Data.SqlClient

Partial Public Class PCFK80_Lista
    Inherits System.Windows.Forms.Form

    '-----------------------------------------------------------------------
    Private Sub MainMenu0K_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu0K.ToolClick
        ' Each Case matches the item's Key string exactly, so a renamed tool key falls through to
        ' Case Else and shows the "not defined" message instead of running.
        Select Case e.Tool.Key
            Case "miUtilCalc"
                Dim frm As New PCFCAL
                frm.ShowDialog()

            Case "miUtilMessage"
                Dim frm As New PCFSYS_Nova_Mensagem
                frm.ShowDialog()

            Case "miUtilEmail"
                ' Stops before PCFEML is built when the shared mOutlookInstalled flag is "0", so
                ' the e-mail form never opens on such machines.
                If mOutlookInstalled = "0" Then MsgBox("Esta opção necessita do MS Outlook instalado no seu computador", MsgBoxStyle.Critical) : Exit Sub

                Dim frm As New PCFEML
                frm.ShowDialog()

            Case "miUtilCalend"
                Dim frm As New PCFCLD
                frm.ShowDialog()

            Case "miUtilProfile"
                Dim frm As New PCFOPE_Profile
                frm.ShowDialog()

            Case "miUtilConfig"
                Dim frm As New PCFCNF
                frm.ShowDialog()
                ' After the configuration dialog closes, mSeq is set to 1 and mPointer to 0 before
                ' Show_Data runs, so the list is drawn again from those starting values.
                mSeq = 1
                mPointer = 0
                Show_Data()

            Case "miDataDict"
                Dim frm As New PCFDCT_Dicionario_de_Dados
                frm.ShowDialog()

            Case "miInternetSpeed"
                Dim frm As New PCFSYS_InternetSpeed
                frm.ShowDialog()

            Case "miReportGen1"
                Dim frm As New PCFUTL_Report_Gen1
                frm.ShowDialog()

            Case "miSMS"
                Dim frm As New PCFSYS_SMS
                frm.ShowDialog()

            Case "miUtilLangPort"
                ' Only the Portuguese item changes mLang. The other language items show an
                ' information message and only repaint the form.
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

            Case "miHelpManual"
                ' Opens the help file named by the shared mHelpFile at its index.
                Help.ShowHelp(Me, Dranovik1.mHelpFile, HelpNavigator.Index)
            Case "miWebPage"
                System.Diagnostics.Process.Start("IExplore.exe", "www.vendor.example")
            Case "miHelpReadMe"
                MsgBox("Read me")

            Case "miHelpVersion"
                Dim frm As New PCFVER
                frm.ShowDialog()

            Case "miAddNewCli"
                Dim frm As New NORVALIA_Novo
                frm.ShowDialog()

            Case "miAddNewForn"
                Dim frm As New PCFFOR_Novo
                frm.ShowDialog()

            Case "miAddNewProd"
                Dim frm As New PCFPRO_Novo
                frm.ShowDialog()

            Case "miPrtOrc"
                Dim frm As New PCFMAP_K32_Orçamentos
                frm.ShowDialog()

            Case "miPrtItemsOrc"
                Dim frm As New PCFMAP_K33_Itens_Orçamentos
                frm.ShowDialog()

            Case "miPrtStatusOrc"
                Dim frm As New PCFMAP_K34_Status_Orçamentos
                frm.ShowDialog()

            Case "miOrcByOper"
                Dim frm As New PCFMAP_K35_Num_Orcamentos
                frm.ShowDialog()
                '------------------------------------------------------------------------------

            Case "miBaseCli"
                Dim frm As New NORVALIA
                frm.ShowDialog()

            Case "miBaseSupp"
                Dim frm As New PCFFOR
                frm.ShowDialog()

            Case "miBaseProd"
                Dim frm As New PCFPRO_Lista
                frm.ShowDialog()

            Case "miBaseTabFam"
                Dim frm As New PCFTAB_Familias
                frm.ShowDialog()

            Case "miBaseTabVend"
                Dim frm As New PCFTAB_Vendedores
                frm.ShowDialog()

            Case "miBaseTabWareh"
                Dim frm As New PCFTAB_Armazens
                frm.ShowDialog()

            Case "miBaseTabDesc"
                ' The same PCFTAB_Descontos form is opened from three items. This one sets only
                ' mCallFrom, so mSubFunction keeps whatever value it last had.
                mCallFrom = "X"
                Dim frm As New PCFTAB_Descontos
                frm.ShowDialog()

            Case "miBaseTabMet"
                Dim frm As New PCFTAB_Metodos_Pag
                frm.ShowDialog()

            Case "miBaseDesctCli"
                ' Sets mSubFunction to "C" here and to "F" in the next item, and mCallFrom to "X"
                ' in both, before the shared discount form is created.
                mCallFrom = "X"
                mSubFunction = "C"
                Dim frm As New PCFTAB_Descontos
                frm.ShowDialog()

            Case "miBaseDesctForn"
                mCallFrom = "X"
                mSubFunction = "F"
                Dim frm As New PCFTAB_Descontos
                frm.ShowDialog()

            Case "miBaseTabReg"
                Dim frm As New PCFTAB_Regions
                frm.ShowDialog()

            Case "miBaseTabTipos"
                Dim frm As New PCFTAB_Tipos_Cli
                frm.ShowDialog()

            Case "miBaseTabBan"
                Dim frm As New PCFTAB_Bancos
                frm.ShowDialog()

            Case "miBaseTabMoe"
                Dim frm As New PCFTAB_Moedas
                frm.ShowDialog()

            Case "miBaseTabDept"
                Dim frm As New PCFTAB_Departamentos
                frm.ShowDialog()

            Case "miBaseTabRefs"
                Dim frm As New PCFTAB_Referencias
                frm.ShowDialog()

            Case "miBaseTabTiposdeObra"
                ' One PCFTAB_Tabelas form serves three items. The value left in the shared mTabela
                ' ("G", "M" or "X") is the only difference between them.
                mTabela = "G"
                Dim frm As New PCFTAB_Tabelas
                frm.ShowDialog()

            Case "miBaseTabMotivos"
                mTabela = "M"
                Dim frm As New PCFTAB_Tabelas
                frm.ShowDialog()

            Case "miBaseTabGenericos"
                mTabela = "X"
                Dim frm As New PCFTAB_Tabelas
                frm.ShowDialog()
            Case "miBarras"
                Dim frm As New PCFTAB_Codigos_de_Barra
                ' Show is used instead of ShowDialog, so this handler returns at once and both
                ' forms stay usable together.
                frm.Show()

            Case "miHelpReadme"
                MsgBox("Read Me here")


            Case Else
                ' Appends one of four translations chosen by xLang to the unmatched key, so the
                ' message names the exact key that had no Case.
                MsgBox(e.Tool.Key + xLang(" não definida", " not defined", "no esta definida", "???"))
        End Select
    End Sub
    '-----------------------------------------------------------------------
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        ' Calls xDecideWhatToDo without checking mGridActive, so a double-click acts even when no
        ' key has armed the grid.
        xDecideWhatToDo()
    End Sub
    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        Dim mtest As Short
        ' KeyChar is turned into its character code so it can be compared with Keys values. Esc
        ' gives 27 and Enter gives 13, the same numbers as Keys.Escape and Keys.Enter.
        mtest = Asc(e.KeyChar)

        ' Escape disarms the grid and puts back the LightGoldenrodYellow focus style, matching the
        ' right-click reset in Grid1_MouseUp.
        If mtest = Keys.Escape Then 'Esc
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.LightGoldenrodYellow
            Exit Sub
        End If

        ' Every letter test accepts upper and lower case. Menus open at the fixed point (550, 300)
        ' measured from this form, not from the mouse position.
        If e.KeyChar = "/" Then 'ContextMenu Orc
            ContextK80X.Show(Me, New Point(550, 300))
        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then 'Add new Orc
            ' Adding works at once: mFunction is set to "Add New" and mPointer1 is cleared before
            ' PCFL11 opens. The grid is not armed for this key.
            mFunction = "Add New"
            mPointer1 = 0
            Dim frm As New PCFL11
            frm.ShowDialog()
        ElseIf e.KeyChar = "V" Or e.KeyChar = "v" Then 'View Orc


            SubMenu1.Show(Me, New Point(550, 300))
        ElseIf e.KeyChar = "I" Or e.KeyChar = "i" Then 'Print Orc P
            ' Arming pattern, repeated for I, E, N, F, S and R and for two toolbar buttons: show a
            ' solid focus rectangle with DarkSeaGreen, store the action in mFunction and set
            ' mGridActive. Nothing runs until Enter or a double-click.
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Print Orc P"
            mGridActive = True

        ElseIf e.KeyChar = "E" Or e.KeyChar = "e" Then 'Eliminar
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Delete"
            mGridActive = True

        ElseIf e.KeyChar = "N" Or e.KeyChar = "n" Then 'Notes
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Notes"
            mGridActive = True
        ElseIf e.KeyChar = "F" Or e.KeyChar = "f" Then 'Follow up
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "FollowUp"
            mGridActive = True
        ElseIf e.KeyChar = "P" Or e.KeyChar = "p" Then 'Print Orc
            SubMenu2.Show(Me, New Point(550, 300))
        ElseIf e.KeyChar = "T" Or e.KeyChar = "t" Then
            Dim frm As New PCFK70_Totais
            frm.ShowDialog()
        ElseIf e.KeyChar = "S" Or e.KeyChar = "s" Then 'Account
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Account"
            mGridActive = True
        ElseIf e.KeyChar = "R" Or e.KeyChar = "r" Then 'Recalculate
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Recalc"
            mGridActive = True
        ElseIf mtest = Keys.Enter Then '13 Enter
            If mGridActive Then xDecideWhatToDo()
        End If
    End Sub
    Private Sub Grid1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Grid1.MouseUp
        ' Only a right-button release while armed resets the grid. A left click leaves the stored
        ' mFunction and the highlight in place.
        If mGridActive And e.Button = Windows.Forms.MouseButtons.Right Then
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.LightGoldenrodYellow
        End If
    End Sub
    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick

        Select Case e.Tool.Key
            ' Paging buttons call Page_Up and Page_Down directly and do not change mFunction or
            ' mGridActive.
            Case "Pg Up"
                Page_Up()
            Case "Pg Dn"
                Page_Down()
            Case "FollowUp"
                Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
                Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
                mFunction = "FollowUp"
                mGridActive = True
            Case "Totais"
                Dim frm As New PCFK70_Totais
                frm.ShowDialog()
            Case "Imprime"
                If Trim(mContrib) = "502884347" Then
                    Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
                    Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                    Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
                    mFunction = "Print Orc 5"
                    mGridActive = True
                Else
                    Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
                    Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                    Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
                    mFunction = "Print Orc P"
                    mGridActive = True
                End If

            Case Else
                ' Keys not handled above go to the shared xToolBar1Click, which receives this
                ' toolbar, the key, the ContextK80X menu and the form itself.
                xToolBar1Click(Toolbar1, e.Tool.Key, ContextK80X, Me)
                ' Only the "Orç Rápido" key reloads the list through Show_Data once the shared
                ' handler returns. Other delegated keys leave the list as it is.
                If e.Tool.Key = "Orç Rápido" Then Show_Data()

        End Select

    End Sub
    '-----------------------------------------------------------------------
End Class
