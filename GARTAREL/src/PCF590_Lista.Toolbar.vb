' Routes menu, toolbar and grid input on the list form, choosing an action by the tool key or the
' key pressed. Most menu entries open a modal form, and some first set shared values such as
' mSubFunction, mCallFrom or mTabela. The configuration entry rebuilds the list's data and shows
' it again from the top. The toolbar's paging buttons call the same Page_Up and Page_Down used by
' the grid's PageUp and PageDown keys, and any key not handled here goes to xToolBar1Click. In the
' grid, Escape clears mGridActive, and Enter acts only while that flag is True.
Option Strict Off
Option Explicit On

Imports Infragistics.Win
Imports C1.Win.C1FlexGrid
Imports Apollo.ApolloAPI

' Main menu, toolbar and grid keys of the receivables list, joined as in PCF580_Lista.Toolbar.vb.
Partial Public Class PCF590_Lista
    Inherits System.Windows.Forms.Form

    Private Sub MainMenu05_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu05.ToolClick

        ' Select Case runs only the first Case that matches, so a key that appears in more than
        ' one Case always takes the earlier branch.
        Select Case e.Tool.Key

            Case "miUtilCalc"
                ' ShowDialog blocks until the dialog closes, so any statement after it in the same
                ' Case runs only once the user is done.
                Dim CALCULA As PCFCAL = New PCFCAL
                CALCULA.ShowDialog()

            Case "miUtilMessage"
                Dim MENSAGEM As PCFSYS_Nova_Mensagem = New PCFSYS_Nova_Mensagem
                MENSAGEM.ShowDialog()

            Case "miUtilEmail"
                ' A value of "0" means Outlook is not installed, and the mail screen is not
                ' opened.
                If mOutlookInstalled = "0" Then
                    MsgBox("Esta opção necessita do MS Outlook instalado no seu computador", vbCritical)
                    Exit Sub
                End If
                Dim EMAIL As PCFEML = New PCFEML
                EMAIL.ShowDialog()

            Case "miUtilCalend"
                Dim CALEND As PCFCLD = New PCFCLD
                CALEND.ShowDialog()

            Case "miUtilProfile"
                Dim PROFILE As PCFOPE_Profile = New PCFOPE_Profile
                PROFILE.ShowDialog()

            Case "miUtilConfig"
                Dim PCFIcfg As PCFCNF = New PCFCNF
                PCFIcfg.ShowDialog()
                ' After the configuration dialog closes, the data is extracted again. Paging then
                ' restarts in client order (mSeq 1), and because mPointer is 0, Show_Data goes to
                ' the first record and resets the scrollbar.
                xExtraiDados()
                mSeq = 1
                mPointer = 0
                Show_Data()

            Case "miDataDict"
                Dim PCFIDC As PCFDCT_Dicionario_de_Dados = New PCFDCT_Dicionario_de_Dados
                PCFIDC.ShowDialog()

            Case "miInternetSpeed"
                Dim PCFII As PCFSYS_InternetSpeed = New PCFSYS_InternetSpeed
                PCFII.ShowDialog()

            Case "miReportGen1"
                Dim PCRGEN1 As PCFUTL_Report_Gen1 = New PCFUTL_Report_Gen1
                PCRGEN1.ShowDialog()

            Case "miSMS"
                Dim PSMS As PCFSYS_SMS = New PCFSYS_SMS
                PSMS.ShowDialog()

            Case "miUtilBonus"
                Dim PBON As PCFUTL_Bonus = New PCFUTL_Bonus
                PBON.ShowDialog()

            Case "miUtilMelhores"
                Dim PM20Best As PCFGRA_160_Melhores_Clientes = New PCFGRA_160_Melhores_Clientes
                PM20Best.ShowDialog()

            Case "miUtilLangPort"
                ' Only the Portuguese entry changes mLang. The other three language entries show a
                ' notice and repaint without changing it.
                mLang = "p"
                Me.Refresh()

            Case "miUtilLangEng"
                MsgBox("Reservado para uso futuro", vbInformation)
                Me.Refresh()

            Case "miUtilLangFre"
                MsgBox("Reservado para uso futuro", vbInformation)
                Me.Refresh()

            Case "miUtilLangSpa"
                MsgBox("Reservado para uso futuro", vbInformation)
                Me.Refresh()

            Case "miHelpManual"
                ' Opens mHelpFile at its index through the Windows Forms Help class, with this
                ' form as the parent.
                Help.ShowHelp(Me, mHelpFile, HelpNavigator.Index)

            Case "miWebPage"
                ' Starts the browser by its executable name with the site as the argument.
                ' Process.Start throws if Windows cannot find that executable.
                Call Process.Start("IExplore.exe", "www.vendor-site.example")


            Case "miHelpReadMe"
                MsgBox("Read me")

            Case "miHelpVersion"
                Dim PCFHTV As PCFVER = New PCFVER
                PCFHTV.ShowDialog()


            Case "miUtilProfile"
                Dim PCFPRF As PCFOPE_Profile = New PCFOPE_Profile
                PCFPRF.ShowDialog()

            Case "miAddNewCli"
                Dim NOVO As New NORVALIA_Novo
                NOVO.ShowDialog()

            Case "miAddNewForn"
                Dim NOVO As New PCFFOR_Novo
                NOVO.ShowDialog()

            Case "miAddNewProd"
                Dim NOVO As New PCFPRO_Novo
                NOVO.ShowDialog()

            Case "miContasReceber"
                Dim LSTRCB As New PCF570_Saldos_a_Receber
                LSTRCB.ShowDialog()

            Case "miExtrato"
                ' The three statement entries open the same form; only mSubFunction differs
                ' between them.
                mSubFunction = "Extrato"
                Dim EXTRATO As New PCF574_Print_CC_Clientes
                EXTRATO.ShowDialog()

            Case "miContaCorrente"
                mSubFunction = "Corrente"
                Dim CONTACORR As New PCF574_Print_CC_Clientes
                CONTACORR.ShowDialog()

            Case "miSaldos"
                mSubFunction = "Saldos"
                Dim SALDOS As New PCF574_Print_CC_Clientes
                SALDOS.ShowDialog()

            Case "miCobranças"
                Dim LSTCOB As New PCF572_Lista_de_Cobranças
                LSTCOB.ShowDialog()

            Case "miPrtRecibos"
                Dim PRTCOB As New PCF573_Lista_de_Recibos
                PRTCOB.ShowDialog()

            Case "miMapTotCob"
                Dim MAPTC As New PCF575_Print_Total_de_Cobranças
                MAPTC.ShowDialog()

            Case "miPrevisao"
                Dim PREV As New PCF576_Print_Previsão_de_Cobranças
                PREV.ShowDialog()

            Case "miFolha"
                Dim LSTPDT As New PCF577_Lista_de_Predatados
                LSTPDT.ShowDialog()

            Case "miBaseCli"
                Dim CLIENTES As New NORVALIA
                CLIENTES.ShowDialog()

            Case "miBaseSupp"
                Dim FORNECEDORES As New PCFFOR
                FORNECEDORES.ShowDialog()

            Case "miBaseProd"
                Dim PRODUTOS As New PCFPRO_Lista
                PRODUTOS.ShowDialog()

            Case "miBaseTabFam"
                Dim FAM As New PCFTAB_Familias
                FAM.ShowDialog()

            Case "miBaseTabVend"
                Dim VND As New PCFTAB_Vendedores
                VND.ShowDialog()

            Case "miBaseTabWareh"
                Dim ARM As New PCFTAB_Armazens
                ARM.ShowDialog()

            Case "miBaseTabDesc"
                ' mCallFrom "X" is set for every opening of the discounts table from this menu;
                ' mSubFunction "C" or "F" picks customers or suppliers.
                mCallFrom = "X"
                Dim DESC As New PCFTAB_Descontos 'DESCONTOS
                DESC.ShowDialog()

            Case "miBaseTabMet"
                Dim MTDOPG As New PCFTAB_Metodos_Pag


                MTDOPG.ShowDialog()


            Case "miBaseDesctCli"
                mCallFrom = "X"
                mSubFunction = "C"
                Dim DESCCLI As New PCFTAB_Descontos
                DESCCLI.ShowDialog()

            Case "miBaseDesctForn"
                mCallFrom = "X"
                mSubFunction = "F"
                Dim DESCFORN As New PCFTAB_Descontos
                DESCFORN.ShowDialog()

            Case "miBaseTabReg"
                Dim REG As New PCFTAB_Regions
                REG.ShowDialog()

            Case "miBaseTabTipos"
                Dim TIPOS As New PCFTAB_Tipos_Cli
                TIPOS.ShowDialog()

            Case "miBaseTabBan"
                Dim BANC As New PCFTAB_Bancos
                BANC.ShowDialog()

            Case "miBaseTabMoe"
                Dim MOED As New PCFTAB_Moedas
                MOED.ShowDialog()

            Case "miBaseTabDept"
                Dim DEPT As New PCFTAB_Departamentos
                DEPT.ShowDialog()

            Case "miBaseTabRefs"
                Dim TREFS As New PCFTAB_Referencias
                TREFS.ShowDialog()

            Case "miBaseTabTiposdeObra"
                ' One tables form serves three entries; mTabela "G", "M" or "X" picks which table
                ' it shows.
                mTabela = "G"
                Dim TB As New PCFTAB_Tabelas
                TB.ShowDialog()

            Case "miBaseTabMotivos"
                mTabela = "M"
                Dim TB As New PCFTAB_Tabelas
                TB.ShowDialog()

            Case "miBaseTabGenericos"
                mTabela = "X"
                Dim TB As New PCFTAB_Tabelas
                TB.ShowDialog()

            Case "miPedePag"
                ' Hands the toolbar's sender and event data to the click handler of the same name,
                ' so both paths run the same code.
                miPedePag_Click(sender, e)

            Case "miCesce"
                Dim PCFCESCE As New PCF578_Mapa_Seguro_Credito
                PCFCESCE.ShowDialog()

            Case "miHelpReadme"
                MsgBox("Read Me here")

            Case Else
                ' xLang takes the text in four languages; the fourth is still "???".
                MsgBox(e.Tool.Key & xLang(" não definida", " not defined", "no esta definida", "???"))
        End Select

    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        ' A double-click acts like Enter, but it does not check mGridActive first, so it works
        ' even after Escape.
        xDecideWhatToDo()
    End Sub

    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        ' Keys.Escape is 27 and Keys.Enter is 13, the same as the character codes of Esc and
        ' carriage return. That is why comparing Asc of the key character with these Keys values
        ' works.
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Escape Then
            mGridActive = False
            ' Plain 0 values are given for the enumeration properties, which Option Strict Off
            ' allows to convert. The focus style's background colour also changes, so leaving the
            ' grid with Escape shows on screen.
            Grid1.FocusRect = 0
            Grid1.HighLight = 0
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        ElseIf e.KeyChar = "/" Then
            ' The context menu opens at a fixed point relative to the form, not at the selected
            ' row or the mouse position.
            Context590.Show(Me, New System.Drawing.Point(550, 300))
        ElseIf KeyAscii = System.Windows.Forms.Keys.Enter Then
            ' After Escape has cleared mGridActive, Enter does nothing until the flag is True
            ' again.
            If mGridActive = True Then xDecideWhatToDo()
        End If
    End Sub

    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        Select Case e.Tool.Key
            ' Toolbar keys are button captions matched exactly, so renaming a button's key without
            ' changing these strings sends it to the Case Else branch.
            Case "Pg Up"
                Page_Up()
            Case "Pg Dn"
                Page_Down()
            Case "Cobrança"
                ' The collection, statement and totals buttons reuse the menu items' click
                ' handlers, passing on the toolbar's sender and event data.
                miRC_Click(sender, e)
            Case "C/Corr"
                miCCorr_Click(sender, e)
            Case "Totais"
                miTot_Click(sender, e)
            Case "Exporta"
                xExport()
            Case Else
                ' Any other key goes to the shared xToolBar1Click, together with the toolbar, the
                ' key, the grid's context menu and this form.
                xToolBar1Click(Toolbar1, e.Tool.Key, Context590, Me)
        End Select
    End Sub

End Class
