' Routes menu, toolbar, grid and mouse events on the list form to modal dialogs and to a two-step
' "arm then pick" action on Grid1. A toolbar or menu click sets mFunction, sets mGridActive and
' highlights the grid. A later double-click or Enter calls xDecideWhatToDo, which reads the picked
' row's record, sets shared variables such as mCliCode, mNumber and mPointerP2, and opens the form
' for that mode. Escape, a right click or a completed pick reset the grid to its idle look. Many
' cases set module-level variables (mSubFunction, mCallFrom, mTabela, mFindInd) just before
' ShowDialog, so a form that reads them sees the chosen mode.
Option Strict Off
Option Explicit On

Imports Infragistics.Win
Imports Apollo.ApolloAPI

Partial Public Class PCF580_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each case opens a form with ShowDialog, which blocks, so any code after it in the same case
    ''' runs only once that form is closed. Keys matching no case fall to Case Else and show the key
    ''' with a "not defined" text.
    ''' </summary>
    Private Sub MainMenu05_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu05.ToolClick

        Select Case e.Tool.Key

            Case "miUtilCalc"
                Dim CALCULA As PCFCAL = New PCFCAL
                CALCULA.ShowDialog()

            Case "miUtilMessage"
                Dim MENSAGEM As PCFSYS_Nova_Mensagem = New PCFSYS_Nova_Mensagem
                MENSAGEM.ShowDialog()

            Case "miUtilEmail"
                ' mOutlookInstalled is compared with the string "0"; any other value, including an
                ' empty one, lets the email form open.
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
                ' After the configuration form closes, mSeq becomes 1 and mPointer 0 before
                ' Show_Data, so the reload starts from that position and not from the one held
                ' before.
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
                ' Only this entry changes mLang; the other language entries show a message and
                ' repaint, leaving mLang as it was.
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
                ' Opens the help file named in mHelpFile at its index page, with this form as
                ' parent.
                Help.ShowHelp(Me, mHelpFile, HelpNavigator.Index)

            Case "miWebPage"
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
                ' These three cases open the same PCF574_Print_CC_Clientes form and differ only in
                ' the mSubFunction value ("Extrato", "Corrente", "Saldos") set just before it.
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
                ' This case sets only mCallFrom, so mSubFunction keeps whatever value an earlier
                ' action left; the two cases further down set it to "C" or "F" for the same form.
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
                ' Three entries share PCFTAB_Tabelas and differ only in the mTabela letter ("G",
                ' "M" or "X") set before it opens.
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

            Case "miHelpReadme"
                MsgBox("Read Me here")

            Case Else
                ' xLang is given four wording variants and its result is appended to the unmatched
                ' key.
                MsgBox(e.Tool.Key & xLang(" não definida", " not defined", "no esta definida", "???"))
        End Select

    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        ' Does nothing unless a toolbar or menu entry has first armed the grid through
        ' mGridActive.
        xDecideWhatToDo()
    End Sub


    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress


        ' Asc gives the character code, which is then compared with Keys values; Escape (27) and
        ' Enter (13) have the same numbers as their characters.
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Escape Then
            ' Disarms the grid: focus rectangle and highlight go to 0 and the focus colour back to
            ' LightGoldenrodYellow, the same reset used in MouseUp and xDecideWhatToDo.
            mGridActive = False
            Grid1.FocusRect = 0
            Grid1.HighLight = 0
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        ElseIf e.KeyChar = "/" Then
            ' Shows the context menu at a fixed point (550, 300) of the form, whatever cell is
            ' selected.
            Context580.Show(Me, New System.Drawing.Point(550, 300))

        ElseIf KeyAscii = System.Windows.Forms.Keys.Enter Then
            ' Enter runs the pending action only while the grid is armed; otherwise the key is
            ' ignored here.
            If mGridActive = True Then
                xDecideWhatToDo()

            End If
        End If

    End Sub


    Private Sub Grid1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Grid1.MouseUp


        ' A right click disarms the grid only if it was armed; And evaluates both sides but that
        ' has no side effect here.
        If mGridActive = True And e.Button = Windows.Forms.MouseButtons.Right Then
            mGridActive = False
            Grid1.FocusRect = 0
            Grid1.HighLight = 0
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        End If

    End Sub


    ''' <summary>
    ''' "Recibo" and "C/Corr" only arm the grid and store mFunction; the action runs later on
    ''' double-click or Enter. Any other key goes to xToolBar1Click with the toolbar, the key, the
    ''' context menu and this form.
    ''' </summary>
    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        Select Case e.Tool.Key
            Case "Pg Up"
                Page_Up()

            Case "Pg Dn"
                Page_Down()

            Case "Recibo"
                Grid1.HighLight = 2
                Grid1.FocusRect = 3
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "PrintRec"
                mGridActive = True

            Case "C/Corr"
                Grid1.HighLight = 2
                Grid1.FocusRect = 3
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "CCorr"
                mGridActive = True

            Case Else
                xToolBar1Click(Toolbar1, e.Tool.Key, Context580, Me)

        End Select

    End Sub

    ''' <summary>
    ''' Declared with no return type and never assigns a result; both callers discard it.
    ''' </summary>
    Private Function xDecideWhatToDo()

        If mGridActive = True Then
            ' Rows below Rows.Fixed are header rows; with one fixed row, Row 0 exits here and the
            ' grid stays armed.
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            ' The value in the row's last column is used below as the record number passed to
            ' sx_Go.
            mPointer1 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            ' Disarming before any work means repeated Enter or double-clicks do nothing until the
            ' grid is armed again, even when the code below exits early.
            mGridActive = False
            Grid1.FocusRect = 0
            Grid1.HighLight = 0
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False
            ' xDo is set only by branches that open a form, so "PrintRec" just shows NicePanel1
            ' without reloading the grid.
            Dim xDo = False  'need to know if needed to run show_data again
            XUSE(fPCFREC, "SHARE")
            ' sx_Bof and sx_Eof both true is taken as an empty file; the table is closed before
            ' leaving.
            If sx_Bof() And sx_Eof() Then
                sx_Close()
                MsgBox(xLang("Ficheiro vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                Exit Function
            End If
            ' Moves to the picked record, takes the client code and the trimmed receipt number,
            ' and closes the table before any form opens.
            sx_Go(mPointer1)
            mCliCode = sx_GetString("R_CLIENT")
            mNumber = Trim(sx_GetString("R_RECNUM"))
            sx_Close()

            If mFunction = "PrintRec" Then
                NicePanel1.Visible = True

            ElseIf mFunction = "Modify" Then
                Dim MODIFY As PCF581_Modify = New PCF581_Modify
                MODIFY.ShowDialog()
                xDo = True


            ElseIf mFunction = "Delete" Then
                Dim DELOBJ As New PCF583_Elimina_Item_Recebido
                DELOBJ.ShowDialog()
                xDo = True


            ElseIf mFunction = "View" Then
                Dim VIEWOBJ As New PCF592_View_Item_Recebido
                VIEWOBJ.ShowDialog()
                xDo = True

            ElseIf mFunction = "CCorr" Then
                ' The customer is looked up by code through the NORVALIA1 order; sx_Eof = 0 means
                ' the seek found a match and mPointerP2 gets that record number.
                XUSE(fNORVALIA, "SHARE")
                sx_SetOrder(sx_TagArea("NORVALIA1"))
                sx_Seek(mCliCode)
                If sx_Eof = 0 Then
                    mPointerP2 = sx_RecNo()
                    sx_Close()
                Else
                    sx_Close()
                    Exit Function
                End If
                Dim CCTE As New NORVALIA_Conta_Corrente
                CCTE.ShowDialog()
                xDo = True
            ElseIf mFunction = "CLet" Then
                ' Same customer lookup as the "CCorr" branch: a seek on the NORVALIA1 order by
                ' mCliCode, and if no match is found it leaves without a form or a reload.
                XUSE(fNORVALIA, "SHARE")
                sx_SetOrder(sx_TagArea("NORVALIA1"))
                sx_Seek(mCliCode)
                If sx_Eof = 0 Then
                    mPointerP2 = sx_RecNo()
                    sx_Close()
                Else
                    sx_Close()
                    Exit Function
                End If
                Dim CLET As New PCF550_Conta_Letras
                CLET.ShowDialog()
                xDo = True


            Else

                ' Any mFunction value not matched above is shown with a "not defined" text and no
                ' reload happens.
                MsgBox(mFunction & xLang(" não definida", " not defined", "no esta definida", "???"))
            End If

            ' Reloads the grid only after a form was shown, since that form may have changed the
            ' records.
            If xDo = True Then
                Show_Data()
            End If

        End If

    End Function

    ''' <summary>
    ''' Arms the grid for "View", with the same highlight settings that the toolbar uses for its
    ''' modes.
    ''' </summary>
    Private Sub miView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miView.Click
        Grid1.HighLight = 2
        Grid1.FocusRect = 3
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View"
        mGridActive = True
    End Sub

    Private Sub miFindEnc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miFindEnc2.Click, miFindRec.Click
        ' Each search handler serves two menu items, sets mFindInd ("Num", "Cli" or "Date") and
        ' mRecFiltro "All", and reloads the grid once the search form closes, however it was
        ' closed.
        mFindInd = "Num"
        mRecFiltro = "All"
        Dim FIND As PCFL84_Pesquisa = New PCFL84_Pesquisa
        FIND.ShowDialog()
        Show_Data()

    End Sub

    Private Sub miFindCli_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miFindCli2.Click, miFindCli.Click
        mFindInd = "Cli"
        mRecFiltro = "All"
        Dim FIND As PCFL85_Pesquisa_Cliente = New PCFL85_Pesquisa_Cliente
        FIND.ShowDialog()
        Show_Data()

    End Sub

    Private Sub miFindDatR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miFindDate.Click, miFindDate2.Click
        ' Uses the same PCFL84_Pesquisa form as the number search; only mFindInd differs.
        mFindInd = "Date"
        mRecFiltro = "All"
        Dim FIND As PCFL84_Pesquisa = New PCFL84_Pesquisa
        FIND.ShowDialog()
        Show_Data()
    End Sub

    Private Sub PCF580_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub

    ''' <summary>
    ''' Builds the help text about the "/" key, the right mouse button and the letter keys, and
    ''' attaches it to Grid1 through ToolTip1; it returns no value.
    ''' </summary>
    Function xSetTooltips()

        Dim mMsg As Object = "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" + vbCrLf + _
                            "ou então carregue na tecla direita do rato para ver esse menu. " + vbCrLf + _
                            "Opcionalmente pode usar uma das teclas correspondentes às opções" + vbCrLf + _
                            "a que já está habituado em versões anteriores do programa: F5, F6, F7" + vbCrLf + _
                            "M=Modifica, V=Visualiza, I=Imprime, P=Pesquisa, etc."

        ToolTip1.SetToolTip(Grid1, mMsg)

    End Function


End Class
