' Runs the utilities menu form: on load it fills the status bar, maximizes the window and fills
' three single-column pick lists (decimal places, sale price type, cost price type). It then sends
' menu and toolbar clicks by tool key to modal dialogs or to xToolBar1Click. Expanding a navigator
' group records the group caption and the next program code in module-level fields. Hover handlers
' and tab changes write Portuguese help text into a label and panel header through the shared mMsg
' buffer. Tab changes first call the tab's own loader. The fields mPointer, mSeq, mGrupo, mLast,
' m_next_prg and mMsg are shared state declared outside this file.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Color
Imports PureComponents.Navigator
Imports PureComponents.EntrySet
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinToolbars
Imports C1.C1Excel
Imports Microsoft.Office.Interop
Imports C1.Win.C1FlexGrid

Partial Public Class PCFMNU_Menu_de_Utilitarios
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load handler. mModulo is assigned before xProfileUpd runs, so anything that reads it during
    ''' that call sees this form's module code "PCFMNU".
    ''' </summary>
    Private Sub PCFMNU_Menu_de_Utilitarios_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        mModulo = "PCFMNU"

        xProfileUpd()

        StatusBar1.Panels.Item("Version").Text = mVersion
        ' Trim strips leading and trailing spaces from the company name before the prefix is
        ' added, so "  Acme  " is shown as "Licenciado a: Acme".
        StatusBar1.Panels.Item("Licence").Text = "Licenciado a: " & Trim(mCompany)
        StatusBar1.Panels.Item("Copyright").Text = mCopyright

        ' The window opens maximized with a resizable border, and the maximize box stays enabled
        ' so the user can restore and maximize again.
        MaximizeBox = True
        WindowState = System.Windows.Forms.FormWindowState.Maximized
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable

        ' Selects the navigator group at index 2 on startup, so that group is the one open when
        ' the form first appears.
        eBar.Groups.Item(2).Select()

        ' Starting values for the shared counters. The configuration branch of MainMenu_ToolClick
        ' sets the same two values after its dialog closes.
        mPointer = 0
        mSeq = 1

        MaximizeBox = True

        Me.Refresh()

        '-------------------------------------------------------
        '-- Formatting / Decimais
        '-------------------------------------------------------

        With sDec
            ' The decimal-places list holds two rows, "2" and "5". MaxVisible equals the row
            ' count, so both show without scrolling.
            .AllHeaderCaptions = "Decimais"
            .MaxVisible = 2

            Dim x As Integer
            Dim Classes(2) As String

            ' Only the first two array slots are filled, and the loop copies exactly those. A new
            ' option needs both an array entry and a higher loop bound.
            Classes(0) = ("2")
            Classes(1) = ("5")
            For x = 0 To 1
                ' AddRow appends a row, and set_ItemText then writes column 0 of row x. This
                ' assumes the list starts empty, so that the x-th row added has index x.
                .AddRow()
                .set_ItemText(x, 0, Classes(x))
            Next x
        End With

        '-------------------------------------------------------
        '-- Formatting / Preço de Venda
        '-------------------------------------------------------

        With sVendaOrc
            ' Sale price type list: P1 to P6, then PMC, CUS and PCM, nine rows in all. MaxVisible
            ' 9 shows them all at once.
            .AllHeaderCaptions = "Tipo de Preço"
            .MaxVisible = 9

            Dim x As Integer
            Dim Classes(9) As String

            Classes(0) = ("P1")
            Classes(1) = ("P2")
            Classes(2) = ("P3")
            Classes(3) = ("P4")
            Classes(4) = ("P5")
            Classes(5) = ("P6")
            Classes(6) = ("PMC")
            Classes(7) = ("CUS")
            Classes(8) = ("PCM")
            ' Indices 0 to 8 copy the nine filled entries into rows 0 to 8 in the order shown.
            For x = 0 To 8
                .AddRow()
                .set_ItemText(x, 0, Classes(x))
            Next x
        End With

        '-------------------------------------------------------
        '-- Formatting / Preço de Custo
        '-------------------------------------------------------

        With sCustoOrc
            ' Cost price type list, filled with the same nine codes in the same order as the sale
            ' list, so a row index names the same code in both lists.
            .AllHeaderCaptions = "Tipo de Preço"
            .MaxVisible = 9

            Dim x As Integer
            Dim Classes(9) As String

            Classes(0) = ("P1")
            Classes(1) = ("P2")
            Classes(2) = ("P3")
            Classes(3) = ("P4")
            Classes(4) = ("P5")
            Classes(5) = ("P6")
            Classes(6) = ("PMC")
            Classes(7) = ("CUS")
            Classes(8) = ("PCM")
            ' Same loop as the sale list; the bound 8 matches the last filled index.
            For x = 0 To 8
                .AddRow()
                .set_ItemText(x, 0, Classes(x))
            Next x
        End With

        '-------------------------------------------------------
        ' As opções relativas a formatação dos itens do inventário
        ' não estão operacionais. Fica apenas com o formato F8.2
        '-------------------------------------------------------

        sInvFormat.Visible = False

        With UltraTab1
            Dim tabs As Infragistics.Win.UltraWinTabControl.UltraTabsCollection = .Tabs
        End With
    End Sub

    ''' <summary>
    ''' Exit handler; all closing logic is left to Exit_Query.
    ''' </summary>
    Private Sub miExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Exit_Query()
    End Sub


    ''' <summary>
    ''' Sends main menu clicks by the tool's Key string through an If/ElseIf chain, where the first
    ''' matching key wins. Most branches create a new form and call ShowDialog, which blocks this
    ''' form until the dialog closes. A key with no branch ends in a message naming it.
    ''' </summary>
    Private Sub MainMenu_ToolClick(ByVal eventSender As System.Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenuOPE.ToolClick
        If e.Tool.Key = "miUtilCalc" Then
            Dim z As New PCFCAL
            z.ShowDialog()


        ElseIf e.Tool.Key = "miUtilEmail" Then
            ' mOutlookInstalled is a string flag. Only the exact value "0" blocks the mail dialog;
            ' any other value, including an empty string, opens it.
            If mOutlookInstalled = "0" Then
                MsgBox("Esta opção necessita do MS Outlook instalado no seu computador", MsgBoxStyle.Critical)
                Exit Sub
            Else
                Dim z As New PCFEML
                z.ShowDialog()
            End If

        ElseIf e.Tool.Key = "miUtilCalend" Then
            Dim canal As New PCFCLD
            canal.ShowDialog()

        ElseIf e.Tool.Key = "miUtilLangPort" Then
            ' Only the Portuguese choice changes mLang. The other language keys show an
            ' informational message and leave mLang unchanged before repainting.
            mLang = "p"
            Me.Refresh()

        ElseIf e.Tool.Key = "miUtilLangEng" Then
            MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
            Me.Refresh()

        ElseIf e.Tool.Key = "miUtilLangFre" Then
            MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
            Me.Refresh()

        ElseIf e.Tool.Key = "miUtilLangSpa" Then
            MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
            Me.Refresh()

        ElseIf e.Tool.Key = "miHelpManual" Then
            ' Opens the help file named in mHelpFile on its index page, with this form as the
            ' parent.
            Help.ShowHelp(Me, mHelpFile, HelpNavigator.Index)

        ElseIf e.Tool.Key = "miWebPage" Then
            ' Starts the browser executable as a separate process with the product web page as its
            ' argument. This handler does not wait for it.
            System.Diagnostics.Process.Start("IExplore.exe", "www.produto.example")

        ElseIf e.Tool.Key = "miHelpReadme" Then
            MsgBox("Read me")

        ElseIf e.Tool.Key = "miHelpVersion" Then
            Dim iform As New PCFVER
            iform.ShowDialog()

        ElseIf e.Tool.Key = "miUtilProfile" Then
            Dim canal As New PCFOPE_Profile
            canal.ShowDialog()

        ElseIf e.Tool.Key = "miUtilConfig" Then
            Dim canal As New PCFCNF
            canal.ShowDialog()
            ' After the configuration dialog closes, mSeq and mPointer get back the values Load
            ' gives them.
            mSeq = 1
            mPointer = 0


        ElseIf e.Tool.Key = "miTestSpeed" Then
            Dim cFOrm As New PCFSYS_InternetSpeed
            cFOrm.ShowDialog()

        ElseIf (e.Tool.Key = "miAddNewCli") Then
            ' Each record and table entry creates a fresh form instance per click, so no state
            ' carries over between openings.
            Dim cform As New NORVALIA_Novo
            cform.ShowDialog()

        ElseIf (e.Tool.Key = "miAddNewForn") Then
            Dim cform As New PCFFOR_Novo
            cform.ShowDialog()

        ElseIf (e.Tool.Key = "miAddNewProd") Then
            Dim cform As New PCFPRO_Novo
            cform.ShowDialog()


        ElseIf (e.Tool.Key = "miBaseCli") Then
            Dim cform As New NORVALIA
            cform.ShowDialog()

        ElseIf e.Tool.Key = "miBaseSupp" Then
            Dim canal As New PCFFOR
            canal.ShowDialog()

        ElseIf (e.Tool.Key = "miBaseProd") Then
            Dim iform As New PCFPRO_Lista
            iform.ShowDialog()

        ElseIf e.Tool.Key = "miBaseTabFam" Then
            Dim cFOrm As New PCFTAB_Familias
            cFOrm.ShowDialog()

        ElseIf e.Tool.Key = "miBaseTabVend" Then
            Dim cFOrm As New PCFTAB_Vendedores
            cFOrm.ShowDialog()

        ElseIf (e.Tool.Key = "miBaseTabWareh") Then
            Dim cform As New PCFTAB_Armazens
            cform.ShowDialog()

        ElseIf (e.Tool.Key = "miBaseTabDesc") Then
            Dim cform As New PCFTAB_Descontos
            cform.ShowDialog()

        ElseIf e.Tool.Key = "miBaseTabMet" Then
            Dim cform As New PCFTAB_Metodos_Pag
            cform.ShowDialog()

        ElseIf e.Tool.Key = "miBaseTabReg" Then
            Dim cform As New PCFTAB_Regions
            cform.ShowDialog()

        ElseIf (e.Tool.Key = "miBaseTabTipos") Then
            Dim cform As New PCFTAB_Tipos_Cli
            cform.ShowDialog()

        ElseIf (e.Tool.Key = "miBaseTabBan") Then
            Dim cform As New PCFTAB_Bancos
            cform.ShowDialog()


        ElseIf (e.Tool.Key = "miBaseTabMoe") Then
            Dim cform As New PCFTAB_Moedas
            cform.ShowDialog()

            '--- ajuda

        ElseIf e.Tool.Key = "miHelpReadme" Then
            MsgBox("Read Me here")

        Else
            ' Fallback for unmatched keys: shows the key followed by "não definida", for example
            ' "miFoo não definida".
            MsgBox(e.Tool.Key & " não definida")
        End If
    End Sub

	''' <summary>
	''' "Pg Up" and "Pg Dn" are caught here and do nothing. Every other toolbar key goes to
	''' xToolBar1Click along with the toolbar and this form. vc is passed without ever being
	''' assigned, so it arrives as Nothing.
	''' </summary>
	Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        Dim vc As Object

        If e.Tool.Key = "Pg Up" Then
		ElseIf e.Tool.Key = "Pg Dn" Then
		Else
            Call xToolBar1Click(Toolbar1, e.Tool.Key, vc, Me)
		End If
	End Sub

	''' <summary>
	''' Runs after a navigator group expands. It stores the group's caption in mGrupo, resets
	''' mPointer to 0 and marks mLast as "MNU" before choosing a program code.
	''' </summary>
	Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) Handles eBar.AfterGroupExpand
		mGrupo = oGroup.Text
		mPointer = 0
		mLast = "MNU"

		' Matching is on the exact caption text, accents included. For example, expanding
		' "Inventários" sets m_next_prg to "PCFINV". "Utilitários" and any unlisted caption leave
		' m_next_prg at whatever it held before.
		If mGrupo = "Operadores" Then
			m_next_prg = "PCFOPE"

		ElseIf mGrupo = "Actividades" Then
            m_next_prg = "PCFLOG"

        ElseIf mGrupo = "Utilitários" Then


        ElseIf mGrupo = "Inventários" Then
            m_next_prg = "PCFINV"

		End If

    End Sub


    ''' <summary>
    ''' Hover help handlers all follow one pattern. They clear mMsg, append text pieces, and use
    ''' vbCrLf pairs to leave a blank line between paragraphs. Then they copy the result to Label05
    ''' and set NicePanel05's header.
    ''' </summary>
    Private Sub btnPesos_MouseHover(sender As Object, e As System.EventArgs)

        ' mMsg is shared by every help handler, so it must be reset first. Without the reset, text
        ' from the previous hover would stay in front of this one.
        mMsg = ""
        mMsg += "Esta opção ..."
        mMsg += vbCrLf
        mMsg += vbCrLf
        Label05.Text = mMsg
        NicePanel05.HeaderText = "Pesos"

    End Sub

    ''' <summary>
    ''' This help text matches the one in the "Util" branch of UltraTab1_SelectedTabChanged, word
    ''' for word. Changing one does not change the other.
    ''' </summary>
    Private Sub btnAjusta_MouseHover(sender As Object, e As System.EventArgs) Handles btnAjusta.MouseHover

        mMsg = ""
        mMsg += "Esta opção permite alterar globalmente os diversos preços de venda (1 a 6) que constam da "
        mMsg += "ficha de produto."
        mMsg += vbCrLf
        mMsg += vbCrLf
        mMsg += "O operador indica a origem do cálculo, um factor de ajustamento e onde colocar o resultado "
        mMsg += "da operação."
        mMsg += vbCrLf
        mMsg += vbCrLf
        mMsg += "Por exemplo: usar o Preço de Venda 1, multiplicar esse preço por 1.20 e colocar o resultado "
        mMsg += "no Preço de Venda 2."
        Label05.Text = mMsg
        NicePanel05.HeaderText = "Ajusta Preços"

    End Sub


    ''' <summary>
    ''' Help text for building the DoP code file from a spreadsheet. It lists the column order the
    ''' spreadsheet is expected to follow.
    ''' </summary>
    Private Sub btnConverte_MouseHover(sender As Object, e As System.EventArgs)


        mMsg = ""
        mMsg += "Esta opção permite criar um ficheiro de códigos DoP em formato DBF a partir de uma folha de cálculo em Excel."
        mMsg += vbCrLf
        mMsg += vbCrLf
        mMsg += "O operador carrega a folha de dados no ecrã e depois usa o botão Cria para gerar o ficheiro C:\L2000Temp\DOP.DBF."
        mMsg += vbCrLf
        mMsg += vbCrLf
        mMsg += "A folha de cálculo em Excel deve obedecer a um formato especifico: STATUS, REFFORN, NOME, DOP, DOP_NAME, REACT_FOGO, PERIGO, DOP_YEAR, ORGANISMO, NORMA, DOP_ADDR, USO"
        mMsg += vbCrLf
        mMsg += vbCrLf
        Label05.Text = mMsg
        NicePanel05.HeaderText = "Cria Ficheiro DOP.DBF"

    End Sub


    ''' <summary>
    ''' Help text for loading the DoP file into the product file. It explains that records are
    ''' matched on the first seven characters of the supplier code and that no new products are
    ''' created.
    ''' </summary>
    Private Sub btnDOP_MouseHover(sender As Object, e As System.EventArgs)

        mMsg = ""
        mMsg += "Esta opção faz a atualização do ficheiro de produtos PCFPRO com os dados do ficheiro C:\L2000Temp\DOP.DBF."
        mMsg += vbCrLf
        mMsg += vbCrLf
        mMsg += "O programa não cria novos produtos; limita-se a carregar nos campos respetivos a informação contida no DOP.DBF."
        mMsg += vbCrLf
        mMsg += vbCrLf
        mMsg += "A ligação entre o DOP.DBF e o PCFPRO.DBF faz-se através do campo Código de Fornecedor (primeiros sete carateres)."
        mMsg += vbCrLf
        mMsg += vbCrLf
        Label05.Text = mMsg
        NicePanel05.HeaderText = "Atualiza dados DOP"

    End Sub

    ''' <summary>
    ''' Help text for restoring the database from online backup files.
    ''' </summary>
    Private Sub btnBackup_MouseHover(sender As Object, e As System.EventArgs)

        mMsg = ""
        mMsg += "Esta opção permite restaurar a base de dados do Dranovik a partir dos ficheiros de backup guardados na Internet pelo programa de backups."
        mMsg += vbCrLf
        mMsg += vbCrLf
        Label05.Text = mMsg
        NicePanel05.HeaderText = "Cópias de Segurança"

    End Sub

    ''' <summary>
    ''' Help text for updating product prices and barcodes from a supplier's Excel price table. It
    ''' explains that rows are matched by supplier reference or generic code.
    ''' </summary>
    Private Sub miImportaExcel_MouseHover(sender As Object, e As System.EventArgs) Handles miImportaExcel.MouseHover

        mMsg = ""
        mMsg += "Esta opção permite utilizar uma tabela de preços em formato Excel enviada pelos fornecedores "
        mMsg += "para actualizar determinados elementos do ficheiro de Produtos (tais como Preço de Venda e códigos de barra)."
        mMsg += vbCrLf
        mMsg += vbCrLf
        mMsg += "Esta tabela tem de obedecer a um formato standard. A ligação entre a tabela e o ficheiro de Produtos é feita "
        mMsg += "através da referência do fornecedor ou do código genérico."
        Label05.Text = mMsg
        NicePanel05.HeaderText = "Actualiza Preços"

    End Sub


    ''' <summary>
    ''' Help text for clearing internal lock flags. These flags stop two operators from editing the
    ''' same document at once and stop one operator from logging in on several terminals.
    ''' </summary>
    Private Sub btnSemaforos_MouseHover(sender As Object, e As System.EventArgs) Handles btnSemaforos.MouseHover

        mMsg = ""
        mMsg += "Esta opção serve para limpar os semáforos internos usados pelo Dranovik para bloquear o acesso a "
        mMsg += "documentos que estão a ser actualizados pelos diferentes operadores, impedindo assim que o mesmo "
        mMsg += "documento seja actualizado por mais que um operador em simultaneo."
        mMsg += vbCrLf
        mMsg += vbCrLf
        mMsg += "Estes semáforos são também utilizados para impedir que um operador faça acesso ao Dranovik a partir "
        mMsg += "de vários terminais ao mesmo tempo."
        mMsg += vbCrLf
        mMsg += vbCrLf
        mMsg += "Podem ocorrer situações em que o sistema não tem tempo de desligar os semáforos (em caso de system crash) "
        mMsg += "ficando os documentos bloqueados para actualização. Esta opção limpa todos os semáforos"
        Label05.Text = mMsg
        NicePanel05.HeaderText = "Limpa Semáforos"

    End Sub

    ''' <summary>
    ''' Help text for exporting sales data to an accounting program.
    ''' </summary>
    Private Sub btnTransfer_MouseHover(sender As Object, e As System.EventArgs)

        mMsg = ""
        mMsg += "Esta opção permite transferir dados relativos a Vendas para um programa de Contabilidade."
        mMsg += vbCrLf
        mMsg += vbCrLf
        mMsg += "Correntemente o sistema suporta unicamente o programa de Contabilidade da P.M.R. "
        mMsg += vbCrLf
        mMsg += vbCrLf
        mMsg += "Outros programas de Contabilidade são suportados pela versão 7 do Dranovik 2000."
        Label05.Text = mMsg
        NicePanel05.HeaderText = "Exporta p/Contabilidade"

    End Sub

    ''' <summary>
    ''' Help text for rebuilding the database indexes. It warns that every operator must close every
    ''' program until the rebuild finishes.
    ''' </summary>
    Private Sub btnIndex_MouseHover(sender As Object, e As System.EventArgs) Handles btnIndex.MouseHover

        mMsg = ""
        mMsg += "Esta opção reconstrói os indíces da Base de Dados do Dranovik 2000. Os dados não são afectados "
        mMsg += "por esta operação: apenas os indíces são apagados e novamente contruídos."
        mMsg += vbCrLf
        mMsg += vbCrLf
        mMsg += "Indíces são ficheiros que permitem o acesso aos dados em sequências que nada têm a ver com a forma "
        mMsg += "como os registos estão realmente posicionados nos ficheiros (natural order). Os índices permitem o "
        mMsg += "acesso aos dados de forma extremamente rápida."
        mMsg += vbCrLf
        mMsg += vbCrLf
        mMsg += "Para garantir maior eficácia e precisão do sistema deve proceder-se à reindexação dos ficheiros "
        mMsg += "com alguma frequência (dependendo da utilização mais ou menos intensiva)."
        mMsg += vbCrLf
        mMsg += vbCrLf
        mMsg += "Quando se procede a uma reindexação TODOS os operadores devem fechar TODOS os programas "
        mMsg += "do Dranovik (versão 7.2 e versão 8 Windows) e absterem-se de usar o sistema até a reindexação estar completa."
        Label05.Text = mMsg
        NicePanel05.HeaderText = "Indexação"

    End Sub

    ''' <summary>
    ''' Help text for recalculating stored values such as invoices, stock and orders.
    ''' </summary>
    Private Sub btnCalculo_MouseHover(sender As Object, e As System.EventArgs) Handles btnCalculo.MouseHover

        mMsg = ""
        mMsg += "Esta opção executa um recalculo da base de dados do Dranovik "
        mMsg += "corrigindo anomalias que eventualmente ocorram durante o cálculo "
        mMsg += "de facturas, stocks, encomenda, transformação de produtos em ordens de fabrico, etc."
        mMsg += vbCrLf
        mMsg += vbCrLf
        Label05.Text = mMsg
        NicePanel05.HeaderText = "Cálculo de Valores"

    End Sub

    ''' <summary>
    ''' Help text for locking customer and supplier documents up to a chosen date.
    ''' </summary>
    Private Sub btnLockMonth_MouseHover(sender As Object, e As System.EventArgs)

        mMsg = ""
        mMsg += "Esta opção fecha a base de dados até uma determinada data "
        mMsg += "de forma a não permitir qualquer alteração dos documentos "
        mMsg += "de clientes e de fornecedores até à data indicada."
        mMsg += vbCrLf
        mMsg += vbCrLf
        Label05.Text = mMsg
        NicePanel05.HeaderText = "Fecho do Mês"

    End Sub

    ''' <summary>
    ''' Opens the product update form as a modal dialog; control returns here only after it closes.
    ''' </summary>
    Private Sub btnActualiza_Click(sender As System.Object, e As System.EventArgs)
        Dim mform As New PCFACT_Actualiza_Produtos
        mform.ShowDialog()

    End Sub


    ''' <summary>
    ''' Branches on the selected tab's Key. The Config, Cont and User branches first call that tab's
    ''' loader (xLoadData, xLoadContadores, xLoadUser) and then write help text. Each tab has its
    ''' own label: Label01, Label02, Label03 or Label05.
    ''' </summary>
    Private Sub UltraTab1_SelectedTabChanged(sender As Object, e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles UltraTab1.SelectedTabChanged

        If UltraTab1.SelectedTab.Key = "Config" Then
            xLoadData()
            mMsg = ""
            mMsg += "Neste ecrã são definidos um conjunto de regras que permitem a cada cliente do Dranovik "
            mMsg += "utilizar o sistema de acordo com as suas necessidades e requisitos especifícos."
            mMsg += vbCrLf
            mMsg += vbCrLf
            mMsg += "Alterações a estes dados após o início de utilização do sistema, devem ser feitas usando "
            mMsg += "extrema cautela pois podem alterar significativamente a forma como o sistema trata "
            mMsg += "determinadas situações."
            Label01.Text = mMsg

            NicePanel01.HeaderText = "Configuração"

        ElseIf UltraTab1.SelectedTab.Key = "Cont" Then
            ' The help text describes document counters as eight characters: a three-character
            ' user prefix such as "FT-" followed by five digits the system increments. For
            ' example, "FT-00041" would be followed by "FT-00042". Unlike the other branches, this
            ' one sets no panel header.
            xLoadContadores()
            mMsg = ""
            mMsg += "Esta secção permite definir os contadores usados internamente para atribuição automática "
            mMsg += "de números aos documentos e outras transacções emitidas pelo sistema e que necessitam de ser numeradas."
            mMsg += vbCrLf
            mMsg += vbCrLf
            mMsg += "A estrutura destes números é sempre a mesma: comprimento de oito caracteres dos quais os três primeiros "
            mMsg += "são um radical alfanumérico definido pelo utilizador (por exemplo FT-) e os restantes cinco são "
            mMsg += "obrigatóriamente numéricos e incrementados automaticamente pelo sistema cada vez que emite um novo documento."
            Label02.Text = mMsg


        ElseIf UltraTab1.SelectedTab.Key = "User" Then
            xLoadUser()
            mMsg = ""
            mMsg += "Este ecrã serve para definir os dados do Utilizador do sistema."
            mMsg += vbCrLf
            mMsg += vbCrLf
            mMsg += "Por favor, leve em linha de conta que o sistema só permite definir "
            mMsg += "números de contribuinte das empresas para as quais existe uma licença "
            mMsg += "válida de utilização do Dranovik 2000."
            Label03.Text = mMsg

            NicePanel03.HeaderText = "Utilizador"

        ElseIf UltraTab1.SelectedTab.Key = "Util" Then

            ' This header is replaced further down in the same branch, so the panel ends up titled
            ' "Ajusta".
            NicePanel05.HeaderText = "Utilitários"


            mMsg = ""
            mMsg += "Esta opção permite alterar globalmente os diversos preços de venda (1 a 6) que constam da "
            mMsg += "ficha de produto."
            mMsg += vbCrLf
            mMsg += vbCrLf
            mMsg += "O operador indica a origem do cálculo, um factor de ajustamento e onde colocar o resultado "
            mMsg += "da operação."
            mMsg += vbCrLf
            mMsg += vbCrLf
            mMsg += "Por exemplo: usar o Preço de Venda 1, multiplicar esse preço por 1.20 e colocar o resultado "
            mMsg += "no Preço de Venda 2."
            ' Shows the price-adjustment help straight away, as if the adjust button were hovered,
            ' because that button receives focus at the end of this branch.
            Label05.Text = mMsg
            NicePanel05.HeaderText = "Ajusta"
            ' Gives keyboard focus to the adjust button, so Enter or Space triggers it right after
            ' the tab opens.
            btnAjusta.Focus()

        End If


    End Sub

End Class
