' Routes menu, toolbar, grid key and mouse events on the PCF280_Lista form to their actions.
' MainMenu02_ToolClick checks the clicked tool key against a chain of If blocks, each ending in
' Exit Sub, so the first matching key wins and an unmatched key reaches the closing "not defined"
' message. Grid1 key presses arm an action mode by setting mFunction and mGridActive and changing
' the focus cell's look. A later key press or a double click then calls xDecideWhatToDo, while
' Escape or a right mouse button release disarms the mode. Toolbar1 handles paging and totals
' itself and passes other keys to xToolBar1Click.
Imports System.Drawing.Drawing2D
Imports QRCoder


Partial Public Class PCF280_Lista
    Inherits System.Windows.Forms.Form

    Private Sub MainMenu02_ToolClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu02.ToolClick

        If e.Tool.Key = "miUtilCalc" Then
            Dim f As New PCFCAL
            f.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilAgenda" Then
            MsgBox(xLang("Lista de Endereços", "Address List", "Lista de Enderecos", "???"))
            Exit Sub
        End If
        If e.Tool.Key = "miUtilEmail" Then
            ' mOutlookInstalled is held as a string flag. Only the value "0" blocks the mail
            ' dialog; any other value lets it open.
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
            ' ShowDialog blocks until the configuration window closes, so mSeq and mPointer are
            ' reset and Show_Data reloads the list only after any changes made there.
            mSeq = 1
            mPointer = 0
            Call Show_Data()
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
        ' *** SESSAO PARA MENU DE IDIOMA
        If e.Tool.Key = "miUtilLangPort" Then
            ' Only this language key changes mLang. The other language keys leave mLang as it is,
            ' show a notice and repaint.
            mLang = "p"
            Me.Refresh()
            Exit Sub
        End If
        If e.Tool.Key = "miUtilLangEng" Then
            MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
            Me.Refresh()
            Exit Sub
        End If
        If e.Tool.Key = "miUtilLangFre" Then
            MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
            Me.Refresh()
            Exit Sub
        End If
        If e.Tool.Key = "miUtilLangSpa" Then
            MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
            Me.Refresh()
            Exit Sub
        End If
        ' *** SESSAO PARA MENU DE AJUDA  
        If e.Tool.Key = "miHelpManual" Then
            ' mHelpFile supplies the help file path, and the help opens on its index.
            Help.ShowHelp(Me, mHelpFile, HelpNavigator.Index)
            Exit Sub
        End If
        If e.Tool.Key = "miWebPage" Then
            ' Starts the browser executable with a web address as its argument.
            System.Diagnostics.Process.Start("IExplore.exe", "www.caldatix.com")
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

        ' *** SESSAO PARA BOTAO RIBBON OPCOES DE AJUDA 
        If e.Tool.Key = "miUtilProfile" Then
            Dim f As New PCFOPE_Profile
            f.ShowDialog()
            Exit Sub
        End If

        ' *** SESSAO PARA MENU DE ADICIONAR BOTAO RIBBON NOVO DOCUMENTO  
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

        ' *** SESSAO PARA MENU DE BASE DE DADOS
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
        If e.Tool.Key = "miBarras" Then
            Dim f As New PCFTAB_Codigos_de_Barra
            ' Unlike the other entries, this form opens modeless with Show, so the handler returns
            ' while the form stays open.
            f.Show()
            Exit Sub
        End If

        If e.Tool.Key = "miHelpReadme" Then
            MsgBox("Read me")
            Exit Sub
        End If

        If e.Tool.Key = "miPrtDocs" Then
            ' mRepName is assigned before the report form is created, so the report name is
            ' already set when that dialog runs.
            mRepName = "Lista de Documentos"
            Dim f As New PCFMAP_250_Documentos_Fornecedor
            f.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miPrtCompras1" Then
            ' When opRent is exactly "N", this report is denied. Any other value, including an
            ' empty string, lets it open.
            If opRent = "N" Then
                mMsg = "O seu nível de autorização não lhe permite imprimir este mapa"
                MsgBox(mMsg, MsgBoxStyle.Critical)
                Exit Sub
            End If
            mRepName = "Lista de Itens de Documentos"
            Dim f As New PCFMAP_290_Compras_Produtos
            f.ShowDialog()
            Exit Sub
        End If
        ' Reached only when no block above matched. The key is shown with a suffix that xLang
        ' picks from four variants.
        MsgBox(e.Tool.Key & xLang(" não definida", " not defined", "no esta definida", "???"))
    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        ' A double click calls xDecideWhatToDo without checking mGridActive, unlike the key press
        ' path, which needs an armed mode.
        xDecideWhatToDo()
    End Sub

    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        ' Asc gives the character code, which is compared with the Escape key code 27. Escape
        ' clears mGridActive and restores the plain focus style.
        If Asc(e.KeyChar) = Keys.Escape Then
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow

        ElseIf e.KeyChar = "/" Then
            ' The menu opens at the fixed point 550, 300 relative to the form, not at the mouse or
            ' at the current cell.
            Me.Context280.Show(Me, New Point(550, 300))

        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then
            Me.SubMenu3.Show(Me, New Point(550, 300))

        ElseIf e.KeyChar = "V" Or e.KeyChar = "v" Then
            Me.SubMenu1.Show(Me, New Point(550, 300))

        ElseIf e.KeyChar = "I" Or e.KeyChar = "i" Then
            ' The heavy focus rectangle, constant highlight and green focus cell show that a mode
            ' is armed. mFunction names the action that xDecideWhatToDo will handle on the next
            ' key.
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Print Doc"
            mGridActive = True

        ElseIf e.KeyChar = "E" Or e.KeyChar = "e" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Delete"
            mGridActive = True

        ElseIf e.KeyChar = "T" Or e.KeyChar = "t" Then
            ' The totals dialog opens here without reloading the list afterwards, whereas the
            ' Totais toolbar button calls Show_Data after it closes.
            Dim f As New PCF281_Total_Compras()
            f.ShowDialog()

        ElseIf e.KeyChar = "R" Or e.KeyChar = "r" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Recalc"
            mGridActive = True

        ElseIf e.KeyChar = "P" Or e.KeyChar = "p" Then
            Me.SubMenu2.Show(Me, New Point(550, 300))

        Else
            ' Only characters that are not commands reach this branch. For example, pressing "E"
            ' then Enter sets mFunction to "Delete" and then calls xDecideWhatToDo. Command
            ' letters typed while a mode is armed still run their own command.
            If mGridActive = True Then xDecideWhatToDo()

        End If
    End Sub

    Private Sub Grid1_MouseUp(sender As Object, e As MouseEventArgs) Handles Grid1.MouseUp
        ' Releasing the right button while a mode is armed resets the same state that Escape
        ' resets. When no mode is armed, the event is ignored.
        If mGridActive = True And e.Button = MouseButtons.Right Then
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub


    Private Sub Toolbar1_ToolClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        If e.Tool.Key = "Pg Up" Then
            ' Tool keys here are compared exactly, including the space in "Pg Up" and "Pg Dn".
            Page_Up()
        ElseIf e.Tool.Key = "Pg Dn" Then
            Page_Down()
        ElseIf e.Tool.Key = "Totais" Then
            Dim f As New PCF281_Total_Compras()

            f.ShowDialog()
            ' The list is reloaded after the totals dialog closes. mSeq and mPointer are not reset
            ' here, unlike after the configuration entry.
            Call Show_Data()

        Else
            ' Every other key is passed to xToolBar1Click together with the toolbar, the
            ' Context280 menu and this form.
            xToolBar1Click(Toolbar1, e.Tool.Key, Context280, Me)
        End If
    End Sub



End Class
