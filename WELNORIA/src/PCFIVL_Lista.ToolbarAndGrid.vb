' Handles the menu, toolbar, grid and navigator events of a list window whose messages refer to
' inventory items. Menu keys mostly open other forms modally. The grid works in two steps: a
' letter key stores an action name in mFunction and arms the grid through mGridActive with a
' highlighted focus. Enter or a double-click then calls xDecideWhatToDo on the selected row, and
' Escape or a right-click disarms the grid. mPointer1 carries the record number read from the row
' into the record routines.
Imports Dranovik1.Dranovik1
Imports Apollo
Imports Apollo.ApolloAPI

Imports Infragistics.Win

Imports PureComponents.Navigator

Partial Public Class PCFIVL_Lista
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Dispatches on the tool's Key string, and only the first matching case runs. An unmatched key
    ''' is reported as undefined through xLang. Most cases open a form with ShowDialog, so the
    ''' handler waits until that form closes.
    ''' </summary>
    Private Sub MainMenu04_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenuINV.ToolClick

        Select Case e.Tool.Key
            Case "miUtilCalc"
                Dim f As New PCFCAL
                f.ShowDialog()
            Case "miUtilAgenda"
                MsgBox(xLang("Lista de Endereços", "Address List", "Lista de Enderecos", "???"))
            Case "miUtilEmail"
                ' mOutlookInstalled is compared as the string "0"; in that case the mail form is
                ' not opened.
                If mOutlookInstalled = "0" Then MsgBox("Esta opção necessita do MS Outlook instalado no seu computador", MsgBoxStyle.Critical) : Exit Sub
                Dim f As New PCFEML
                f.ShowDialog()
            Case "miUtilCalend"
                Dim f As New PCFCLD
                f.ShowDialog()
            Case "miUtilLangPort"
                ' Only the Portuguese entry changes mLang. The other language entries leave it
                ' unchanged, and Refresh only repaints the form without reloading data.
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
                ' Opens the help file named in the global mHelpFile at its index page.
                Help.ShowHelp(Me, mHelpFile, HelpNavigator.Index)
            Case "miWebPage"
                Process.Start("IExplore.exe", "www.vendor-site.example")
            Case "miHelpReadme"
                MsgBox("Read me")
            Case "miHelpVersion"
                Dim f As New PCFVER
                f.ShowDialog()
            Case "miUtilProfile"
                Dim f As New PCFOPE_Profile
                f.ShowDialog()
            Case "miUtilConfig"
                Dim f As New PCFCNF
                f.ShowDialog()
                ' After the configuration dialog closes, mSeq is set to 1 and mPointer to 0, and
                ' the list is reloaded from its start.
                mSeq = 1 : mPointer = 0
                Show_Data()
            Case "miAddNewCli"
                Dim f As New NORVALIA_Novo
                f.ShowDialog()
            Case "miAddNewForn"
                Dim f As New PCFFOR_Novo
                f.ShowDialog()
            Case "miAddNewProd"
                Dim f As New PCFPRO_Novo
                f.ShowDialog()
            Case "miBaseCli"
                Dim f As New NORVALIA
                f.ShowDialog()
            Case "miBaseSupp"
                Dim f As New PCFFOR
                f.ShowDialog()
            Case "miBaseProd"
                Dim f As New PCFPRO_Lista
                f.ShowDialog()
            Case "miBaseTabFam"
                Dim f As New PCFTAB_Familias
                f.ShowDialog()
            Case "miBaseTabVend"
                Dim f As New PCFTAB_Vendedores
                f.ShowDialog()
            Case "miBaseTabWareh"
                Dim f As New PCFTAB_Armazens
                f.ShowDialog()
            Case "miBaseTabDesc"
                Dim f As New PCFTAB_Descontos
                f.ShowDialog()
            Case "miBaseTabMet"
                Dim f As New PCFTAB_Metodos_Pag
                f.ShowDialog()
            Case "miBaseTabReg"
                Dim f As New PCFTAB_Regions
                f.ShowDialog()
            Case "miBaseTabTipos"
                Dim f As New PCFTAB_Tipos_Cli
                f.ShowDialog()
            Case "miBaseTabBan"
                Dim f As New PCFTAB_Bancos
                f.ShowDialog()
            Case "miBaseTabMoe"
                Dim f As New PCFTAB_Moedas
                f.ShowDialog()
            Case "miHelpReadme"
                MsgBox("Read Me here")
            ' These three entries leave the handler straight after their message.
            Case "miDelAjust"
                MsgBox("Elimina Ajustamentos ainda não está implementado", MsgBoxStyle.Critical) : Exit Sub
            Case "miListInv"
                ' mFunction is the shared mode string; it is set to "PrintGen" before the form
                ' opens and is later also read by xDecideWhatToDo.
                mFunction = "PrintGen"
                Dim f As New PCFUTL_Inventario
                f.ShowDialog()
            Case "miListDif"
                MsgBox("Lista Diferenças ainda não está implementado", MsgBoxStyle.Critical) : Exit Sub
            Case "miProcess"
                MsgBox("Processa Inventário ainda não está implementado", MsgBoxStyle.Critical) : Exit Sub
            Case Else
                MsgBox(e.Tool.Key & xLang(" não definida", " not defined", "no esta definida", "???"))
        End Select


    End Sub

    ''' <summary>
    ''' A double-click does something only if a letter key has armed the grid; otherwise
    ''' xDecideWhatToDo returns without acting.
    ''' </summary>
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        xDecideWhatToDo()
        Exit Sub
    End Sub

    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        ' Asc gives the character code, which is compared with Keys values. Escape is 27 and Enter
        ' is 13, the same codes those keys type.
        Dim kKeyAscii As Short = Asc(e.KeyChar)

        ' Escape disarms the grid and restores the idle look: no focus rectangle, no highlight and
        ' a light yellow focus colour. The same three settings are repeated in Grid1_MouseUp and
        ' xDecideWhatToDo.
        If kKeyAscii = System.Windows.Forms.Keys.Escape Then
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub
        ElseIf e.KeyChar = CStr(Chr(47)) Then
            ContextINV.Show(Me, New Point(550, 300))
            Exit Sub
        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then
            MsgBox("Adiciona Item de Inventário ainda não está implementado", MsgBoxStyle.Critical)
            ' After the message, the add dialog still opens with mFunction set to "Add New" and
            ' mPointer1 set to 0, and the list is reloaded when the dialog closes.
            mFunction = "Add New"
            mPointer1 = 0
            Dim f As New PCFINV_Add_Item
            f.ShowDialog()
            Show_Data()
            Exit Sub
        ElseIf e.KeyChar = "B" Or e.KeyChar = "b" Then
            MsgBox("Adiciona Item de Bobine ainda não está implementado", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf e.KeyChar = "V" Or e.KeyChar = "v" Then
            ' V and M arm the grid the same way; they differ only in the mFunction value that
            ' xDecideWhatToDo reads later.
            MsgBox("Modifica ainda não está implementado", MsgBoxStyle.Critical)
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "View"
            mGridActive = True
            Exit Sub
        ElseIf e.KeyChar = "M" Or e.KeyChar = "m" Then
            MsgBox("Modifica ainda não está implementado", MsgBoxStyle.Critical)
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Modify"
            mGridActive = True
            Exit Sub
        ElseIf e.KeyChar = "E" Or e.KeyChar = "e" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Delete"
            mGridActive = True
            Exit Sub
        ElseIf e.KeyChar = "Z" Or e.KeyChar = "z" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "MemProd"
            mGridActive = True
            Exit Sub
        ElseIf e.KeyChar = "P" Or e.KeyChar = "p" Then
            MsgBox("Pesquisa ainda não está implementado", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Only keys not handled above reach this point. Enter runs the armed action, and when the
        ' grid is not armed it does nothing. Any other character is shown in a message box.
        Select Case kKeyAscii
            Case System.Windows.Forms.Keys.Enter
                If mGridActive = True Then
                    xDecideWhatToDo()
                    Exit Sub
                End If
            Case Else
                MsgBox(e.KeyChar.ToString)
                Exit Sub
        End Select

    End Sub

    ''' <summary>
    ''' A right-button release disarms the grid only while it is armed; other mouse releases are
    ''' ignored.
    ''' </summary>
    Private Sub Grid1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Grid1.MouseUp
        If mGridActive = True And e.Button = Windows.Forms.MouseButtons.Right Then
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' The paging keys are handled here. Every other key goes to the shared xToolBar1Click together
    ''' with this toolbar, the context menu and this form.
    ''' </summary>
    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        'First the grid options:

        Select Case e.Tool.Key
            Case "Pg Up"
                Page_Up()
                Exit Sub
            Case "Pg Dn"
                Page_Down()
                Exit Sub
            Case Else
                xToolBar1Click(Toolbar1, e.Tool.Key, ContextINV, Me)
                Exit Sub
        End Select

    End Sub
    ''' <summary>
    ''' Runs the action named by mFunction on the current grid row, but only while the grid is
    ''' armed. The grid is disarmed before the action runs, so each arming serves a single action.
    ''' </summary>
    Private Function xDecideWhatToDo()
        Dim e As Object = Nothing
        Select Case mGridActive
            Case True
                ' Rows below Rows.Fixed are header rows. When one is selected the function returns
                ' and the grid stays armed.
                If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
                ' The last column of the grid holds the record number, converted with CDbl. For
                ' example, a row whose last cell is "42" sets mPointer1 to 42.
                mPointer1 = CDbl(Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1))
                Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
                Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
                Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
                Grid1.ShowCursor = False
                mGridActive = False
                Dim Show_flag As Object = False

                If mFunction = "View" Then
                    Dim f As New PCFINV_Modify
                    f.ShowDialog()
                ElseIf mFunction = "Modify" Then
                    Dim f As New PCFINV_Modify
                    f.ShowDialog()
                    Show_Data()
                ElseIf mFunction = "Delete" Then
                    ' Each record action follows the same order: XUSE opens fPCFINV in "RW" mode,
                    ' sx_Go moves to mPointer1, the record call runs and sx_Close follows. The
                    ' list is reloaded after a deletion.
                    XUSE(fPCFINV, "RW")
                    sx_Go(mPointer1)
                    sx_Delete()
                    sx_Close()
                    Show_Data()
                ElseIf mFunction = "MemProd" Then
                    XUSE(fPCFINV, "RW")
                    sx_Go(mPointer1)
                    ' I_PRODUCT is read before sx_Close and then placed on the clipboard as text.
                    Dim mCodProd As String = sx_GetString("I_PRODUCT")
                    sx_Close()
                    Clipboard.SetDataObject(mCodProd)
                    mMsg = "Código de Produto copiado para o Clibboard"
                    MsgBox(mMsg, MsgBoxStyle.Information, e)
                ElseIf mFunction = "MemMat" Then
                    XUSE(fPCFINV, "RW")
                    sx_Go(mPointer1)
                    Dim mMatBobine As String = sx_GetString("I_MATRIC")
                    sx_Close()
                    Clipboard.SetDataObject(mMatBobine)
                    mMsg = "Matricula de Bobine copiada para o Clibboard"
                    MsgBox(mMsg, MsgBoxStyle.Information, e)
                Else 'Which function is it ? If not available yet, display a msgbox
                    MsgBox(mFunction & xLang(" não definida", " not defined", "no esta definida", "???"))
                End If
                If Show_flag = True Then
                    Show_Data()
                End If
            Case Else
                'do nothing
        End Select
        Exit Function
    End Function

    Function set_prompts(ByVal mLang As String)
        Exit Function
    End Function

    Private Sub PCFIVL_Lista_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Exit Sub
    End Sub
    ''' <summary>
    ''' Sets a single tooltip on Grid1 that describes the key shortcuts; its text is fixed in
    ''' Portuguese and does not depend on mLang.
    ''' </summary>
    Function xSetTooltips()
        Dim tooltiptext
        tooltiptext = "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" & vbCrLf _
        & "ou então carregue na tecla direita do rato para ver esse menu. " & vbCrLf _
        & "Opcionalmente pode usar uma das teclas correspondentes às opções" & vbCrLf _
        & "a que já está habituado em versões anteriores do programa: F5, F6, F7" & vbCrLf _
        & "A=Adiciona, V=Visualiza, I=Imprime, P=Pesquisa, etc."
        ToolTip1.SetToolTip(Grid1, tooltiptext)
        Exit Function
    End Function

    ''' <summary>
    ''' Stores the expanded group's text in mGrupo, resets mPointer to 0 and sets mLast to "INV".
    ''' Three group names set m_next_prg to a program code string, while "Inventários" and any other
    ''' name leave it unchanged.
    ''' </summary>
    Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) Handles eBar.AfterGroupExpand

        mGrupo = oGroup.Text
        mPointer = 0
        mLast = "INV"
        If mGrupo = "Operadores" Then
            m_next_prg = "PCFOPE"
            Exit Sub
        ElseIf mGrupo = "Actividades" Then
            m_next_prg = "PCFLOG"
            Exit Sub
        ElseIf mGrupo = "Utilitários" Then
            m_next_prg = "PCFMNU"
            Exit Sub
        ElseIf mGrupo = "Inventários" Then
            Exit Sub
        End If

    End Sub


End Class
