' Routes each toolbar or menu command to an action, and hands grid double-clicks to
' xDecideWhatToDo. MainMenu01_ToolClick compares the clicked tool's key against a fixed list of
' strings in turn. The first match opens a modal form, shows a message or changes shared state,
' then exits, so at most one action runs per click. Some branches first set shared variables such
' as mRepName, mFunction, mCliCode, mTabela, mCallFrom and mSubFunction. These are assigned before
' the target form is constructed, so they already hold their values when it is created and shown.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinTabControl
Imports System.Windows.Forms
Imports Microsoft.VisualBasic

Imports Interop
Imports Microsoft.Office.Interop
Imports System.Drawing.Drawing2D
Imports Infragistics.Win

Partial Public Class PCF180_Lista
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each branch ends in Exit Sub, so the order of the If blocks decides which branch wins when
    ''' keys overlap. A key that no block matches reaches the final "not defined" message at the
    ''' bottom. Every form here is opened with ShowDialog, which blocks this handler until the user
    ''' closes it.
    ''' </summary>
    Private Sub MainMenu01_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu01.ToolClick

        If e.Tool.Key = "miUtilCalc" Then
            Dim X As New PCFCAL
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilMessage" Then
            Dim X As New PCFSYS_Nova_Mensagem
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilEmail" Then
            ' mOutlookInstalled is compared with the string "0". Only that exact value blocks the
            ' email form; any other value, including an empty string, lets it open.
            If mOutlookInstalled = "0" Then
                MsgBox("Esta opção necessita do MS Outlook instalado no seu computador", MsgBoxStyle.Critical)
                Exit Sub
            End If
            Dim X As New PCFEML
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilCalend" Then
            Dim X As New PCFCLD
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miDataDict" Then
            Dim X As New PCFDCT_Dicionario_de_Dados
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miInternetSpeed" Then
            Dim X As New PCFSYS_InternetSpeed
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miReportGen1" Then
            Dim X As New PCFUTL_Report_Gen1
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miSMS" Then
            Dim X As New PCFSYS_SMS
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilBonus" Then
            Dim X As New PCFUTL_Bonus
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miPrtDocs" Then
            ' Each report branch stores a title in mRepName before constructing its form. Because
            ' the assignment comes first, the title is already set during the new form's
            ' construction and load.
            mRepName = "Lista de Documentos"
            Dim X As New PCFMAP_150_Documentos_Cliente
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miPrtStatGrupo" Then
            mRepName = "Estatísticas por Grupo"
            Dim X As New PCFMAP_191_Vendas_por_Grupo
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miPrtVendasCli" Then
            ' This title names the report form that opens below.
            mRepName = "Vendas por Cliente"
            Dim X As New PCFMAP_154_Vendas_por_Cliente
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miPrtInvoices" Then
            mRepName = "Lista de Faturas"
            Dim X As New PCFMAP_153_Invoices
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miPrtItems" Then
            mRepName = "Lista de Itens de Documentos"
            Dim X As New PCFMAP_190_Vendas_Produto
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miPrtVendasDiarias" Then
            mRepName = "Vendas Diárias"
            Dim X As New PCFMAP_197_Vendas_Diarias
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miPrtVendasMensais" Then
            mRepName = "Vendas Mensais por Cliente"
            Dim X As New PCFMAP_194_Vendas_Mensais
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miPrtVendasFamilia" Then
            mRepName = "Vendas por Família de Produto"
            Dim X As New PCFMAP_195_Vendas_Vendedor_Familia
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miPrtAnaliseFam" Then
            mRepName = "Análise de Vendas por Família"
            Dim X As New PCFMAP_198_Analise_Vendas_Familia
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miPrtMapaDesc" Then
            mRepName = "Mapa de Descontos"
            Dim X As New PCFMAP_199_Analise_Descontos
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miPrtVendedor" Then
            mRepName = "Mapa de Vendas por Vendedor"
            Dim X As New PCFMAP_151_Vendas_por_Vendedor
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miPrtEcovalores" Then
            mRepName = "Mapa de Ecovalores"
            Dim X As New PCFMAP_196_Ecovalores
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miPrtCortes" Then
            mRepName = "Controlo de Cortes"
            Dim X As New PCFMAP_193_Controlo_de_Cortes
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miPrtPesos" Then
            mRepName = "Lista de Pesos"
            Dim X As New PCFMAP_152_Lista_de_Pesos
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miPrtRevisaoFaturacao" Then
            mRepName = "Revisão de Faturação"
            Dim X As New PCFMAP_156_RevisãoFaturação
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miVendasForn" Then
            mRepName = "Vendas por Código de Fornecedor"
            Dim X As New PCFMAP_192_Vendas_CodForn
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miComUnidade" Then
            mRepName = "Comissões por Unidades Vendidas"
            Dim X As New PCFMAP_155_Unidades_por_Vendedor
            X.ShowDialog()
            Exit Sub
        End If

        ' This key opens the same form as miGraMelhores further down. Changing one branch does not
        ' change the other.
        If e.Tool.Key = "miUtilMelhores" Then
            Dim X As New PCFGRA_160_Melhores_Clientes
            X.ShowDialog()
            Exit Sub
        End If

        ' This key opens the same form as miGraFam further down.
        If e.Tool.Key = "miUtilFam" Then
            Dim X As New PCFGRA_161_Vendas_por_Familia
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miGraVendas" Then
            ' Only this branch sets mFunction to "All" and clears mCliCode before opening the
            ' sales-totals form. Those values stay in the shared variables after the form closes.
            mFunction = "All"
            mCliCode = ""
            Dim X As New PCFGRA_162_Totais_de_Vendas
            X.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so this branch releases
            ' it explicitly. None of the other branches call Dispose.
            X.Dispose()
            Exit Sub
        End If

        If e.Tool.Key = "miGraMelhores" Then
            Dim X As New PCFGRA_160_Melhores_Clientes
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miGraFam" Then
            Dim X As New PCFGRA_161_Vendas_por_Familia
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilLangPort" Then
            ' Only the Portuguese option assigns mLang. The English, French and Spanish options
            ' only show a notice and leave mLang as it was. Refresh just repaints this form.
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
        If e.Tool.Key = "miHelpManual" Then
            ' Opens the file named in mHelpFile on its index tab. Whatever mHelpFile holds when
            ' the click happens is what gets passed.
            Help.ShowHelp(Me, mHelpFile, HelpNavigator.Index)
            Exit Sub
        End If

        If e.Tool.Key = "miWebPage" Then
            ' Starts IExplore.exe with the site address as its argument. If the executable cannot
            ' be started, Process.Start raises an exception, and this handler does not catch it.
            Process.Start("IExplore.exe", "www.softhouse.example")
            Exit Sub
        End If

        If e.Tool.Key = "miHelpReadMe" Then

            ' Only a placeholder message is shown for this key.
            MsgBox("Read me")
            Exit Sub
        End If

        If e.Tool.Key = "miRegisto" Then
            Dim V As New PCFSYS_Registo
            V.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miHelpVersion" Then
            Dim V As New PCFVER
            V.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilProfile" Then
            Dim X As New PCFOPE_Profile
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilConfig" Then
            Dim X As New PCFCNF
            X.ShowDialog()
            ' After the configuration form closes, mSeq is reset to 1 and mPointer to 0. Show_Data
            ' then runs with those reset values rather than the ones held before the dialog
            ' opened.
            mSeq = 1
            mPointer = 0
            Show_Data()
            Exit Sub
        End If

        If e.Tool.Key = "miNC" Then
            ' The credit-note form opens only when the trimmed mContrib equals this exact string.
            ' Trim removes leading and trailing spaces, so a value padded with spaces still
            ' matches. Any other value, including empty, gets the information message instead.
            If Trim(mContrib) = "502884347" Then
                Dim X As New PCF131_NotasCredito
                X.ShowDialog()
                mSeq = 1
                mPointer = 0
                ' This branch resets mSeq and mPointer and calls Show_Data after the dialog, in
                ' the same order as the configuration branch.
                Show_Data()
            Else
                ' The message is built in three parts joined with vbCrLf, so each sentence appears
                ' on its own line in the box.
                mMsg = "Esta opção é especial e destina-se unicamente a clientes com Gestão de Bobines." & vbCrLf
                mMsg &= "Use, mas sem garantia que cubra as necessidades da sua Empresa." & vbCrLf
                mMsg &= "Customização é possível de acordo com as necessidades do Cliente."
                MsgBox(mMsg, vbInformation)
            End If
            ' Exit Sub sits outside the If/Else, so both outcomes end the handler here.
            Exit Sub
        End If

        If e.Tool.Key = "miAddNewCli" Then

            Dim z As New NORVALIA_Novo
            z.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miAddNewForn" Then

            Dim z As New PCFFOR_Novo
            z.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miAddNewProd" Then
            Dim z As New PCFPRO_Novo
            z.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseCli" Then
            Dim z As New NORVALIA
            z.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseSupp" Then
            Dim Y As New PCFFOR
            Y.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseProd" Then

            Dim X As New PCFPRO_Lista
            X.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabFam" Then

            Dim x1 As New PCFTAB_Familias
            x1.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabVend" Then

            Dim x2 As New PCFTAB_Vendedores
            x2.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabWareh" Then

            Dim x3 As New PCFTAB_Armazens
            x3.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabMet" Then
            Dim X11 As New PCFTAB_Metodos_Pag
            X11.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseDesctCli" Then
            ' This branch and the next open the same discount form. They differ only in
            ' mSubFunction, "C" here versus "F" below, and both set mCallFrom to "X" beforehand.
            mCallFrom = "X"
            mSubFunction = "C"
            Dim X12 As New PCFTAB_Descontos
            X12.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseDesctForn" Then
            mCallFrom = "X"
            mSubFunction = "F"
            Dim X12 As New PCFTAB_Descontos
            X12.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabReg" Then
            Dim X13 As New PCFTAB_Regions
            X13.ShowDialog()
            Exit Sub
        End If


        If e.Tool.Key = "miBaseTabTipos" Then
            Dim X15 As New PCFTAB_Tipos_Cli
            X15.ShowDialog()
            Exit Sub
        End If



        If e.Tool.Key = "miBaseTabBan" Then
            Dim x As New PCFTAB_Bancos
            x.ShowDialog()
            Exit Sub
        End If


        If e.Tool.Key = "miBaseTabMoe" Then
            Dim x As New PCFTAB_Moedas
            x.ShowDialog()
            Exit Sub
        End If


        If e.Tool.Key = "miBaseTabDept" Then
            Dim x As New PCFTAB_Departamentos
            x.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabRefs" Then
            Dim x As New PCFTAB_Referencias
            x.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabTiposdeObra" Then
            ' The three table branches open the same PCFTAB_Tabelas form. They differ only in the
            ' letter placed in mTabela before construction: "G", "M" or "X".
            mTabela = "G"
            Dim x As New PCFTAB_Tabelas
            x.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabMotivos" Then
            mTabela = "M"
            Dim x As New PCFTAB_Tabelas
            x.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabGenericos" Then
            mTabela = "X"
            Dim x As New PCFTAB_Tabelas
            x.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBarras" Then
            Dim X14 As New PCFTAB_Codigos_de_Barra
            X14.ShowDialog()
            Exit Sub
        End If


        ' This key differs from miHelpReadMe above only in the case of one letter. Under Option
        ' Compare Text the earlier branch would always win. Under Option Compare Binary each key
        ' reaches its own branch.
        If e.Tool.Key = "miHelpReadme" Then
            MsgBox("Read Me here")
            Exit Sub
        End If


        ' Fallback for any key without a branch. xLang receives one wording per language, and its
        ' result is appended to the key name so the unhandled key is shown to the user.
        MsgBox(e.Tool.Key & xLang(" não definida", " not defined", "no esta definida", "???"))

    End Sub

    ''' <summary>
    ''' A double-click anywhere on Grid1 is passed straight to xDecideWhatToDo, with no check here
    ''' on which row or cell was clicked.
    ''' </summary>
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        xDecideWhatToDo()
    End Sub

End Class
