' Handles the list form's context menus, its navigation bar and its test entries. Most menu
' handlers start nothing themselves. They switch Grid1 to a solid, dark sea green highlight on the
' focused row, store an action name in mFunction and set mGridActive. Expanding a navigation group
' resets mPointer, sets mLast and chooses a filter and an m_next_prg code for that area. Node
' clicks either change the order filter and redraw through Show_Data or open test dialogs. The
' order options that open PCFL81_Podem_Ser_Entregues first put their mode into mFunction and
' mSubFunction1, because that form is opened right after those fields are set.
Partial Public Class PCFL80_Lista
    Inherits System.Windows.Forms.Form

    Private Sub PCFL80_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
    End Sub
    ''' <summary>
    ''' Joins the help lines with CR LF pairs (Chr(13)+Chr(10)) so the tooltip shows on several
    ''' lines, then attaches it to Grid1. The function returns no value, so a caller gets Nothing.
    ''' </summary>
    Public Function xSetTooltips()
        Dim mText As Object = "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" + Chr(13) + Chr(10) + "ou então carregue na tecla direita do rato para ver esse menu. " + Chr(13) + Chr(10) + "Opcionalmente pode usar uma das teclas correspondentes às opções" + Chr(13) + Chr(10) + "a que já está habituado em versões anteriores do programa: F5, F6, F7" + Chr(13) + Chr(10) + "A=Adiciona, V=Visualiza, I=Imprime, P=Pesquisa, etc."
        ToolTip1.SetToolTip(Grid1, mText)
    End Function

    ''' <summary>
    ''' Each grid-action handler follows this pattern: make the focused row stand out, then record
    ''' the action. The literal stored in mFunction is the only thing that tells the actions apart,
    ''' so it must match exactly wherever mFunction is compared.
    ''' </summary>
    Private Sub miPrintLabels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintLabels.Click, mxPrintLabels.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus 'foca linha
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print Labels"
        mGridActive = True
    End Sub
    ''' <summary>
    ''' The context menu item and its twin mx item share one handler. "Print List Labels" must stay
    ''' distinct from "Print Labels" set by the labels handler.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintLista.Click, mxPrintLista.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus 'foca linha
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print List Labels"
        mGridActive = True
    End Sub
    ''' <summary>
    ''' "Docs" is the action recorded for the archive menu items.
    ''' </summary>
    Private Sub miArquivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miArquivo.Click, mxArquivo.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus 'foca linha
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Docs"
        mGridActive = True
    End Sub
    ''' <summary>
    ''' The theme buttons change only the look of eBar. Their names do not match the themes: XP
    ''' selects Office2007 and Messager selects Office2003.
    ''' </summary>
    Private Sub XP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XP.Click
        eBar.Theme = PureComponents.Navigator.NavigatorTheme.Office2007
    End Sub
    Private Sub Messager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Messager.Click
        eBar.Theme = PureComponents.Navigator.NavigatorTheme.Office2003
    End Sub
    Private Sub Outlook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Outlook.Click
        eBar.Theme = PureComponents.Navigator.NavigatorTheme.Outlook
    End Sub
    Private Sub miEnvia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus 'foca linha
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Envio"
        mGridActive = True
    End Sub
    ''' <summary>
    ''' The group caption decides which area's filter is reset and which program code goes into
    ''' m_next_prg.
    ''' </summary>
    Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) Handles eBar.AfterGroupExpand
        mGrupo = oGroup.Text
        ' Every group change starts again at mPointer 0 and marks L80 as the last list.
        mPointer = 0
        mLast = "L80"

        ' The captions are compared as exact text. For example, expanding "Recebido" gives
        ' mRecFiltro = "All" and m_next_prg = "PCF580". The four supplier-side groups (Compras,
        ' Encomendas Forn, Pagamentos, A Pagar) all reset the same mForFiltro. A caption not
        ' listed leaves every filter and m_next_prg unchanged.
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
            mForFiltro = "All"
            m_next_prg = "PCFF80"
        ElseIf mGrupo = "Pagamentos" Then
            mForFiltro = "All"
            m_next_prg = "PCF780"
        ElseIf mGrupo = "A Pagar" Then
            mForFiltro = "All"
            m_next_prg = "PCF770"
        End If

    End Sub
    ''' <summary>
    ''' mPointer is reset for every node, including the test entries that never call Show_Data.
    ''' </summary>
    Private Sub eBar_NodeMouseClick(ByVal e As System.EventArgs, ByVal oNode As PureComponents.Navigator.Node) Handles eBar.NodeMouseClick
        mPointer = 0
        Select Case oNode.Text
            ' The three filter nodes map to "All", "Pend" and "Closed" in mEncFiltro. For example,
            ' clicking "Pendentes" sets "Pend" and redraws at once through Show_Data.
            Case "Todas"
                mEncFiltro = "All"
                Show_Data()
            Case "Pendentes"
                mEncFiltro = "Pend"
                Show_Data()
            Case "Fechadas"
                mEncFiltro = "Closed"
                Show_Data()
            Case "Teste 1 Gera Código"
                ' Each test node opens its form modally with ShowDialog, so this list waits until
                ' that form closes.
                Dim form As New Teste_01_Gera_Codigo
                form.ShowDialog()
            Case "Teste 2 Bitmaps"
                Dim form As New Teste_02_Send_SMS
                form.ShowDialog()
            Case "Teste 3 Grids"
                Dim form As New Global.GARTAREL.Teste3
                form.ShowDialog()
            Case "Teste 4 Print VB Refs"
                Dim form As New Global.GARTAREL.Teste4
                form.ShowDialog()
            Case "Teste 5 Word"
                Dim form As New Teste_05_Word
                form.ShowDialog()
            Case "Teste 6 Velocidade"
                Dim form As New Teste_06_Velocidade
                form.ShowDialog()
            Case "Teste 7 Open SSL"
                Dim form As New Teste_07_Open_SSL
                form.ShowDialog()
            Case "Teste 8 AS400"
                Dim form As New Teste_08_AS400
                form.ShowDialog()
            Case "Teste 9 xHarbour"
                Dim form As New Teste_09_xHarbour
                form.ShowDialog()
            Case "Teste A Cria Database"
                Dim form As New PCFSYS_Registo
                form.ShowDialog()
            Case "Teste B Lawson Access"
                Dim form As New PCFPRO_Leon
                form.ShowDialog()
            Case "Teste X Cria MDB"
                ' Any file already at the fixed .mdb path is deleted first, so each run builds a
                ' new, empty Jet database there.
                MsgBox("Vai criar um ficheiro C:\NewMDB.mdb usando o ADOX Catalog", vbInformation)
                If System.IO.File.Exists("c:\NewMDB.mdb") = True Then
                    System.IO.File.Delete("c:\NewMDB.mdb")
                End If
                Dim catNewMDB As ADOX.Catalog = New ADOX.Catalog
                Dim m As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\NewMDB.mdb;Jet OLEDB:Engine Type=5"
                catNewMDB.Create(m)
                ' Closing the catalog's ActiveConnection releases the connection that Create
                ' opened, leaving the file free for the table test.
                CType(catNewMDB.ActiveConnection, ADODB.Connection).Close()
                MsgBox("Ficheiro c:\NewMDB.mdb foi criado!")
            Case "Teste Y Cria Tabela"
                ' This step needs the database built by the "Teste X Cria MDB" node. If that file
                ' is absent, CN.Open fails before the Try is reached.
                MsgBox("Vai criar uma tabela Produtos no ficheiro C:\NewMDB.mdb usando o ADOX Catalog", vbInformation)
                Dim CN As ADODB.Connection = New ADODB.Connection
                Dim Cat As ADOX.Catalog = New ADOX.Catalog
                Dim tbl As ADOX.Table = New ADOX.Table
                CN.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\NewMDB.mdb")
                Try
                Cat.ActiveConnection = CN
                tbl.Name = "Produtos"
                ' The columns are: Codigo as 16 wide characters, Nome as 50, Descr as long text,
                ' two Double prices and Foto as long binary. The primary key on Codigo rejects
                ' duplicate codes.
                tbl.Columns.Append("Codigo", ADOX.DataTypeEnum.adWChar, 16)
                tbl.Columns.Append("Nome", ADOX.DataTypeEnum.adWChar, 50)
                tbl.Columns.Append("Descr", ADOX.DataTypeEnum.adLongVarWChar, 0)
                tbl.Columns.Append("Preço1", ADOX.DataTypeEnum.adDouble, 0)
                tbl.Columns.Append("Preço2", ADOX.DataTypeEnum.adDouble, 0)
                tbl.Columns.Append("Foto", ADOX.DataTypeEnum.adLongVarBinary, 0)
                tbl.Keys.Append("PrimaryKey", ADOX.KeyTypeEnum.adKeyPrimary, "Codigo")
                Cat.Tables.Append(tbl)
                tbl = Nothing
                Finally
                CN.Close()
                End Try
                CN = Nothing
                MsgBox("Tabela Produtos adicionada ao c:\NewMDB.mdb!")
            Case "Teste C POS"
                Dim form As New Teste_11_POS
                form.ShowDialog()
            Case "Teste D Memos"
                Dim form As New Teste_10_Memos
                form.ShowDialog()
            Case Else
                ' Any node text not matched above is reported by name in a critical message box.
                MsgBox("Teste desconhecido " & oNode.Text, MsgBoxStyle.Critical)
        End Select
    End Sub
    Private Sub PCFL80_Lista_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Focus returns to Grid1 every time the form is activated, so the shortcut keys named in
        ' the tooltip reach the grid.
        Grid1.Focus()
    End Sub
    Private Sub miContaCorr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miContaCorr.Click, mxContaCorr.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus 'foca linha
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Account"
        mGridActive = True
    End Sub
    Private Sub miPendentes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPendentes.Click, mxPendOrders.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus 'foca linha
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Pendentes"
        mGridActive = True
    End Sub
    Private Sub mxPedBob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPedBob.Click
        ' The option runs only when mContrib, with surrounding spaces trimmed, equals this fixed
        ' value. Any other value only shows the notice below.
        If Trim(mContrib) = "502884347" Then
            mFunction = "Pedidos"
            ' "Bob" in mSubFunction1 sets the mode that PCFL81_Podem_Ser_Entregues opens in,
            ' alongside mFunction "Pedidos".
            mSubFunction1 = "Bob"
            Dim form As New PCFL81_Podem_Ser_Entregues
            form.ShowDialog()
            Exit Sub
        Else
            ' The notice is built in mMsg with CR LF line breaks and shown as information, and no
            ' form is opened.
            mMsg = "Esta opção é especial e destina-se unicamente a clientes com Gestão de Bobines." + Chr(13) + Chr(10)
            mMsg += "Use, mas sem garantia que cubra as necessidades da sua Empresa." + Chr(13) + Chr(10)
            mMsg += "Customização é possível de acordo com as necessidades do Cliente."
            MsgBox(mMsg, vbInformation)
        End If

    End Sub
    Private Sub mxPec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPec.Click
        ' Uses the same mContrib check as the Bob option but records "Pec" as the sub-function.
        If Trim(mContrib) = "502884347" Then
            mFunction = "Pedidos"
            mSubFunction1 = "Pec"
            Dim form As New PCFL81_Podem_Ser_Entregues
            form.ShowDialog()
            Exit Sub
        Else
            mMsg = "Esta opção é especial e destina-se unicamente a clientes com Gestão de Bobines." + Chr(13) + Chr(10)
            mMsg += "Use, mas sem garantia que cubra as necessidades da sua Empresa." + Chr(13) + Chr(10)
            mMsg += "Customização é possível de acordo com as necessidades do Cliente."
            MsgBox(mMsg, vbInformation)
        End If

    End Sub
    Private Sub mxProds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxProds.Click
        ' Unlike the two options above, this one has no mContrib check. It always shows the notice
        ' first and then opens the same form with mSubFunction1 "Other".
        mMsg = "Opção em desenvolvimento!"
        MsgBox(mMsg, vbInformation)
        mFunction = "Pedidos"
        mSubFunction1 = "Other"
        Dim form As New PCFL81_Podem_Ser_Entregues
        form.ShowDialog()
    End Sub
    Private Sub mxVerificaPed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxVerificaPed.Click
        ' Opens the order check form modally without setting mFunction or any other shared field.
        Dim form As New PCFL30_Verify_Orders
        form.ShowDialog()
    End Sub
End Class
