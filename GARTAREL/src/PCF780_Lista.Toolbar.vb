' Handles the list form's main menu, toolbar and grid input events. Menu clicks are dispatched on
' the tool key; most open a modal dialog, and the configuration entry also resets the paging
' fields and redraws the list. Grid keystrokes pick a pending action in mFunction, set mGridActive
' and change the grid's highlight. Enter or a double-click then passes the selection to
' xDecideWhatToDo. Escape or a right-click returns the grid to its idle look, and the toolbar
' handles paging itself while forwarding other keys to the shared xToolBar1Click.
Imports C1.Win.C1FlexGrid
Imports System.Data.OleDb
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinStatusBar
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports Infragistics.Excel
Imports Infragistics.Documents.Excel


Partial Public Class PCF780_Lista
    Inherits System.Windows.Forms.Form


   ''' <summary>
   ''' Creates a new dialog on each click and shows it with ShowDialog, so this handler waits until
   ''' the user closes that window before the next statement runs.
   ''' </summary>
   Private Sub MainMenu07_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu07.ToolClick

        Select Case e.Tool.Key

            Case "miUtilCalc"
                Dim PCFCAL As New PCFCAL
                PCFCAL.ShowDialog()

            Case "miUtilAgenda"
                MsgBox(xLang("Lista de Endereços", "Address List", "Lista de Enderecos", "???"))

            Case "miUtilEmail"
                ' mOutlookInstalled is a string flag, and only the exact value "0" blocks the
                ' e-mail dialog; any other value, including an empty string, lets it open.
                If mOutlookInstalled = "0" Then
                    MsgBox("Esta opção necessita do MS Outlook instalado no seu computador", vbCritical)
                    Exit Sub
                End If
                Dim PCFEML As New PCFEML
                PCFEML.ShowDialog()

            Case "miUtilCalend"
                Dim PCFCLD As New PCFCLD
                PCFCLD.ShowDialog()

            Case "miUtilProfile"
                Dim PCFOPE_Profile As New PCFOPE_Profile
                PCFOPE_Profile.ShowDialog()

            Case "miUtilConfig"
                Dim PCFCNF As New PCFCNF
                PCFCNF.ShowDialog()
                ' Runs only after the configuration dialog closes. It puts mSeq back to 1 and
                ' mPointer to 0 before Show_Data, so the list is redrawn from those starting
                ' values rather than from the previous position.
                mSeq = 1
                mPointer = 0
                Show_Data()

            Case "miDataDict"
                Dim PCFDCT_Dicionario_de_Dados As New PCFDCT_Dicionario_de_Dados
                PCFDCT_Dicionario_de_Dados.ShowDialog()

            Case "miInternetSpeed"
                Dim PCFSYS_InternetSpeed As New PCFSYS_InternetSpeed
                PCFSYS_InternetSpeed.ShowDialog()

            Case "miReportGen1"
                Dim PCFUTL_Report_Gen1 As New PCFUTL_Report_Gen1
                PCFUTL_Report_Gen1.ShowDialog()

            Case "miSMS"
                Dim PCFSYS_SMS As New PCFSYS_SMS
                PCFSYS_SMS.ShowDialog()

            Case "miUtilBonus"

            Case "miUtilInventario"

            Case "miUtilMelhores"


            Case "miUtilLangPort"
                ' Sets the language field to "p" and repaints the form with Refresh.
                mLang = "p"
                Refresh()

            Case "miUtilLangEng"
                MsgBox("Reservado para uso futuro", vbInformation)
                Refresh()

            Case "miUtilLangFre"
                MsgBox("Reservado para uso futuro", vbInformation)
                Refresh()

            Case "miUtilLangSpa"
                MsgBox("Reservado para uso futuro", vbInformation)
                Refresh()

            Case "miHelpManual"
                ' Opens mHelpFile on its index page, with this form as the parent window.
                Help.ShowHelp(Me, mHelpFile, HelpNavigator.Index)

            Case "miWebPage"
                System.Diagnostics.Process.Start("IExplore.exe", "www.caldatix.com")

            Case "miHelpReadMe"
                MsgBox("Read me")


            Case "miHelpVersion"
                Dim PCFVER As New PCFVER
                PCFVER.ShowDialog()


            Case "miAddNewCli"
                Dim NORVALIA_Novo As New NORVALIA_Novo
                NORVALIA_Novo.ShowDialog()

            Case "miAddNewForn"
                Dim PCFFOR_Novo As New PCFFOR_Novo
                PCFFOR_Novo.ShowDialog()

            Case "miAddNewProd"
                Dim PCFPRO_Novo As New PCFPRO_Novo
                PCFPRO_Novo.ShowDialog()


            Case "miBaseCli"
                Dim NORVALIA As New NORVALIA
                NORVALIA.ShowDialog()

            Case "miBaseSupp"
                Dim PCFFOR As New PCFFOR
                PCFFOR.ShowDialog()

            Case "miBaseProd"
                Dim PCFPRO_Lista As New PCFPRO_Lista
                PCFPRO_Lista.ShowDialog()

            Case "miBaseTabFam"
                Dim PCFTAB_Familias As New PCFTAB_Familias
                PCFTAB_Familias.ShowDialog()

            Case "miBaseTabVend"
                Dim PCFTAB_Vendedores As New PCFTAB_Vendedores
                PCFTAB_Vendedores.ShowDialog()

            Case "miBaseTabWareh"
                Dim PCFTAB_Armazens As New PCFTAB_Armazens
                PCFTAB_Armazens.ShowDialog()

            Case "miBaseTabDesc"
                Dim PCFTAB_Descontos As New PCFTAB_Descontos
                PCFTAB_Descontos.ShowDialog()

            Case "miBaseTabMet"
                Dim PCFTAB_Metodos_Pag As New PCFTAB_Metodos_Pag
                PCFTAB_Metodos_Pag.ShowDialog()

            Case "miBaseTabReg"
                Dim PCFTAB_Regions As New PCFTAB_Regions
                PCFTAB_Regions.ShowDialog()

            Case "miBaseTabTipos"
                Dim PCFTAB_Tipos_Cli As New PCFTAB_Tipos_Cli
                PCFTAB_Tipos_Cli.ShowDialog()

            Case "miBaseTabBan"
                Dim PCFTAB_Bancos As New PCFTAB_Bancos
                PCFTAB_Bancos.ShowDialog()

            Case "miBaseTabMoe"
                Dim PCFTAB_Moedas As New PCFTAB_Moedas
                PCFTAB_Moedas.ShowDialog()

            Case "miHelpReadme"
                MsgBox("Read Me here")

            Case "miMapa1"
                MsgBox("Antiguidade de Saldos ainda não está disponível", vbCritical)

            Case "miMapa2"
                MsgBox("Lista de Contas a Pagar ainda não está disponível", vbCritical)

            Case "miMapa3"
                MsgBox("Lista de Pagamentos ainda não está disponível", vbCritical)

            Case "miCCForn"
                MsgBox("Conta Corrente de Fornecedor ainda não está disponível", vbCritical)

            Case "miCCLetras"
                MsgBox("Conta Corrente de Letras a Pagar ainda não está disponível", vbCritical)


            Case "miCCDiv"
                MsgBox("Conta Corrente de Diversos ainda não está disponível", vbCritical)

            Case "miBalForn"
                MsgBox("Balancete de Fornecedores ainda não está disponível", vbCritical)

            Case "miBalLetras"
                MsgBox("Balancete Letras de Fornecedor ainda não está disponível", vbCritical)

            Case "miBalDiv"
                MsgBox("Balancet de Letras ainda não está disponível", vbCritical)

            Case "miAtrazos"
                MsgBox("Lista de Atrazos ainda não está disponível", vbCritical)


            Case Else
                ' Any key without a matching Case ends here, and its key string is shown together
                ' with a suffix chosen by xLang.
                MsgBox(e.Tool.Key & xLang(" não definida", " not defined", "no esta definida", "???"))

        End Select
    End Sub

    ''' <summary>
    ''' Unlike Enter in Grid1_KeyPress, a double-click calls xDecideWhatToDo whether or not
    ''' mGridActive is set, so it acts on whatever mFunction currently holds.
    ''' </summary>
    Private Sub Grid1_DoubleClick(sender As Object, e As EventArgs) Handles Grid1.DoubleClick
        xDecideWhatToDo()
    End Sub

    Private Sub Grid1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Grid1.KeyPress
        ' Converts the pressed character to its character code so that it can be compared with the
        ' Keys values below. Escape arrives as 27 and Enter as 13, which match Keys.Escape and
        ' Keys.Enter.
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' Select Case True runs only the first Case whose condition is true, so the order of these
        ' checks decides which one wins.
        Select Case True
            ' Escape clears mGridActive and turns off the focus rectangle and highlight, then sets
            ' the focus colour back to LightGoldenrodYellow, the same idle look that a right-click
            ' in Grid1_MouseUp restores.
            Case KeyAscii = Keys.Escape
                mGridActive = False
                Grid1.FocusRect = FocusRectEnum.None
                Grid1.HighLight = HighLightEnum.Never
                Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow

            Case e.KeyChar = "/"
                ' Shows the context menu at the fixed point 550,300 relative to this form, not at
                ' the mouse position.
                Context780.Show(Me, New Point(550, 300))

            ' Each action letter (V, M, E, C), in either case, applies the same green highlight,
            ' stores its action name in mFunction and sets mGridActive. "E" stores "Delete".
            ' Nothing else happens until Enter or a double-click.
            Case e.KeyChar = "V" Or e.KeyChar = "v"
                Grid1.HighLight = HighLightEnum.Always
                Grid1.FocusRect = FocusRectEnum.Solid
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "View"
                mGridActive = True

            Case e.KeyChar = "M" Or e.KeyChar = "m"
                Grid1.HighLight = HighLightEnum.Always
                Grid1.FocusRect = FocusRectEnum.Solid
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Modify"
                mGridActive = True

            Case e.KeyChar = "E" Or e.KeyChar = "e"
                Grid1.HighLight = HighLightEnum.Always
                Grid1.FocusRect = FocusRectEnum.Solid
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Delete"
                mGridActive = True

            ' P opens SubMenu2 at the same fixed point and does not change mGridActive or
            ' mFunction.
            Case e.KeyChar = "P" Or e.KeyChar = "p"
                SubMenu2.Show(Me, New Point(550, 300))

            Case e.KeyChar = "C" Or e.KeyChar = "c"
                Grid1.HighLight = HighLightEnum.Always
                Grid1.FocusRect = FocusRectEnum.Solid
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "CCorr"
                mGridActive = True

            ' Enter does nothing unless an action letter has set mGridActive first.
            Case KeyAscii = Keys.Enter
                If mGridActive Then xDecideWhatToDo()
        End Select
    End Sub


    Private Sub Grid1_MouseUp(sender As Object, e As MouseEventArgs) Handles Grid1.MouseUp
        ' A right-click resets the grid only while it is active; when it is idle, the click leaves
        ' the grid's state alone.
        If mGridActive And e.Button = MouseButtons.Right Then
            mGridActive = False
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub

    ''' <summary>
    ''' Only the two paging keys are handled here. Every other key is passed to xToolBar1Click along
    ''' with the toolbar, the context menu and this form.
    ''' </summary>
    Private Sub Toolbar1_ToolClick(sender As Object, e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        Select Case e.Tool.Key

            Case "Pg Up"
                Page_Up()

            Case "Pg Dn"
                Page_Down()

            Case Else
                xToolBar1Click(Toolbar1, e.Tool.Key, Context780, Me)

        End Select

    End Sub


End Class
