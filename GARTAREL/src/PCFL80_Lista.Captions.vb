' Rewrites the visible text of an order-list form in one of three languages, chosen by a
' one-letter code passed to set_prompts. Each branch of that function visits the same controls in
' the same sequence: the window title, the main-menu tools looked up by key, the first toolbar's
' captions and tooltips, the context menu and its submenus by position, the grid's column
' captions, and finally the navigator's group titles. The function keeps no state of its own. The
' controls themselves hold the result, so after a call each element shows its most recent
' assignment, whether that came from this function or from the designer. The group titles it
' writes are the same strings that eBar_AfterGroupExpand compares when a group is opened, so this
' function also decides which of that handler's branches can run.
Imports Infragistics.Documents.Excel
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports Microsoft.Office.Interop
Imports C1.Win.C1FlexGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win


Partial Public Class PCFL80_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies the captions for one language to this form's title, main menu, toolbar, context
    ''' menu, grid headers and side-bar groups. "p" selects Portuguese, "e" English and "s" Spanish.
    ''' Any other value, including Nothing (which VB compares as an empty string), changes no text
    ''' at all. The function never assigns a result, so callers get Nothing back.
    ''' </summary>
    Public Function set_prompts(ByVal mLang As String)

        ' The branches do not set the same elements. Anything a branch leaves out keeps the text
        ' it had before the call, whether that came from the designer or from an earlier call in
        ' another language. A full switch therefore needs every language to set the same keys and
        ' indices.
        If mLang = "p" Then
            ' Every branch writes the title bar through MyBase.Text, so the window title is one of
            ' the elements that is always replaced on a language switch, whatever language was
            ' shown before.
            MyBase.Text = "Lasernet 2000 - Encomendas de Clientes"

            ' Tools are looked up by their key, not their caption. Changing a caption here never
            ' affects later lookups, but renaming a key in the designer must be matched in all
            ' three branches.
            With MainMenu0L.Tools
                ' SharedProps carries the properties common to every instance of a tool. A caption
                ' assigned here therefore shows on each menu or toolbar where a tool with this key
                ' is placed, not on a single copy only.
                .Item("miEncCli").SharedProps.Caption = "Opções"

                .Item("miAddNewCli").SharedProps.Caption = "Adiciona novo Cliente"
                .Item("miAddNewForn").SharedProps.Caption = "Adiciona novo Fornecedor"
                .Item("miAddNewProd").SharedProps.Caption = "Adiciona novo Produto"
                .Item("miMapas").SharedProps.Caption = "Impressão de Mapas"

                ' The pending, all, late and complete order groups each have an items key and an
                ' orders key, and all four pairs receive the same two captions. On screen, only
                ' the group caption written just before each pair tells these identical entries
                ' apart.
                .Item("miPend").SharedProps.Caption = "Encomendas Pendentes"
                .Item("miitemsPend").SharedProps.Caption = "Lista de Itens de Encomendas"
                .Item("miEncPend").SharedProps.Caption = "Lista de Encomendas"

                .Item("miAll").SharedProps.Caption = "Todas as Encomendas"
                .Item("miitemsAll").SharedProps.Caption = "Lista de Itens de Encomendas"
                .Item("miEncAll").SharedProps.Caption = "Lista de Encomendas"

                .Item("miLate").SharedProps.Caption = "Encomendas Atrazadas"
                .Item("miitemsLate").SharedProps.Caption = "Lista de Itens de Encomendas"
                .Item("miEncLate").SharedProps.Caption = "Lista de Encomendas"

                .Item("miComp").SharedProps.Caption = "Encomendas Completas"
                .Item("miitemsComp").SharedProps.Caption = "Lista de Itens de Encomendas"
                .Item("miEncComp").SharedProps.Caption = "Lista de Encomendas"

                ' miWaitProc gets a single caption here, with no items and orders pair among the
                ' keys written in this block.
                .Item("miWaitProc").SharedProps.Caption = "Encomendas Aguardando Processamento"

                .Item("miBase").SharedProps.Caption = "Ficheiros Base"
                .Item("miBaseCli").SharedProps.Caption = "Ficheiro de Clientes"
                .Item("miBaseSupp").SharedProps.Caption = "Ficheiro de Fornecedores"
                .Item("miBaseProd").SharedProps.Caption = "Ficheiro de Produtos"
                ' Each key beginning with miBaseTab receives one table name. The same keys appear
                ' in all three branches, so adding a table to the menu means adding a matching
                ' line to each branch, or the new entry keeps its designer caption in every
                ' language.
                .Item("miBaseTab").SharedProps.Caption = "Visualiza Tabelas"
                .Item("miBaseTabBan").SharedProps.Caption = "Bancos"
                .Item("miBaseTabMoe").SharedProps.Caption = "Moedas"
                .Item("miBaseTabVend").SharedProps.Caption = "Vendedores"
                .Item("miBaseTabDesc").SharedProps.Caption = "Descontos"
                .Item("miBaseTabWareh").SharedProps.Caption = "Armazéns"
                .Item("miBaseTabFam").SharedProps.Caption = "Famílias"
                .Item("miBaseTabTipos").SharedProps.Caption = "Tipos de Cliente"
                .Item("miBaseTabReg").SharedProps.Caption = "Regiões"
                .Item("miBaseTabMet").SharedProps.Caption = "Métodos de Pagamento"
                .Item("miBaseMemos").SharedProps.Caption = "Memos/Notas Diversas"

                ' Here the two extra utility keys come last in this group, while the English block
                ' places one of them mid-group. This has no effect, because each assignment looks
                ' its tool up by key rather than by position.
                .Item("miUtil").SharedProps.Caption = "Utilitários"
                .Item("miUtilEmail").SharedProps.Caption = "Email"
                .Item("miUtilCalc").SharedProps.Caption = "Calculadora"
                .Item("miUtilCalend").SharedProps.Caption = "Calendário"
                ' Four language entries are captioned, French among them, but set_prompts only has
                ' branches for the codes p, e and s. A code for French, or any other letter, takes
                ' no branch, so every caption stays as it was.
                .Item("miUtilLang").SharedProps.Caption = "Linguagem"
                .Item("miUtilLangPort").SharedProps.Caption = "Português"
                .Item("miUtilLangEng").SharedProps.Caption = "Inglês"
                .Item("miUtilLangSpa").SharedProps.Caption = "Espanhol"
                .Item("miUtilLangFre").SharedProps.Caption = "Francês"
                .Item("miUtilConfig").SharedProps.Caption = "Localização da Base de Dados"
                .Item("miUtilMessage").SharedProps.Caption = "Envia Mensagem"
                .Item("miUtilMelhores").SharedProps.Caption = "Melhores Clientes"

                .Item("miHelp").SharedProps.Caption = "Ajuda"
                .Item("miHelpManual").SharedProps.Caption = "Manual"
                .Item("miWebPage").SharedProps.Caption = "Página na Web"
                .Item("miHelpReadme").SharedProps.Caption = "Leia-me (Readme)"
                .Item("miHelpVersion").SharedProps.Caption = "Versão"
            End With

            ' Only the Portuguese branch sets all eleven toolbar captions. English and Spanish set
            ' five, so "Cli", "Prod", "Pg Up", "Pg Dn", "Calc" and "Mail" always show whatever was
            ' last assigned. The keys are the Portuguese names, including the accent in "Saída",
            ' and must match exactly.
            With Toolbar1.Toolbars(0).Tools
                ' In this branch most captions equal their keys. The exceptions are Clientes shown
                ' as Cli, Calend shown as Calº and Email shown as Mail. Toolbars(0) picks the
                ' first toolbar by position, so each key below must exist on that toolbar or the
                ' lookup fails before any later text is set.
                .Item("Ajuda").SharedProps.Caption = "Ajuda"
                .Item("Clientes").SharedProps.Caption = "Cli"
                .Item("Prod").SharedProps.Caption = "Prod"
                .Item("Forn").SharedProps.Caption = "Forn"
                .Item("Pg Up").SharedProps.Caption = "Pg Up"
                .Item("Pg Dn").SharedProps.Caption = "Pg Dn"
                .Item("Calc").SharedProps.Caption = "Calc"
                .Item("Calend").SharedProps.Caption = "Calº"
                .Item("Notas").SharedProps.Caption = "Notas"
                .Item("Email").SharedProps.Caption = "Mail"
                .Item("Saída").SharedProps.Caption = "Saída"

            End With

            ' Tooltips are set in every branch, each in its own language.
            With Toolbar1.Toolbars(0).Tools
                ' Unlike the captions, the tooltip blocks in all three branches set the same
                ' eleven keys. A language switch therefore replaces every toolbar tooltip, even
                ' where a short caption such as Pg Up is left unchanged.
                .Item("Ajuda").SharedProps.ToolTipText = "Manual Online"
                .Item("Clientes").SharedProps.ToolTipText = "Ficheiro de Clientes"
                .Item("Prod").SharedProps.ToolTipText = "Ficheiro de Produtos"
                .Item("Forn").SharedProps.ToolTipText = "Ficheiro de Fornecedores"
                .Item("Pg Up").SharedProps.ToolTipText = "Página Anterior"
                .Item("Pg Dn").SharedProps.ToolTipText = "Página seguinte"
                .Item("Calc").SharedProps.ToolTipText = "Calculadora"
                .Item("Calend").SharedProps.ToolTipText = "Calendário"
                .Item("Notas").SharedProps.ToolTipText = "Anotações diversas"
                .Item("Email").SharedProps.ToolTipText = "Envio de EMails"
                .Item("Saída").SharedProps.ToolTipText = "Saída deste programa"
            End With

            ' Context menu entries are addressed by position, not by name. Indices 3, 5 and 9 are
            ' skipped, and 12 is skipped as well. Inserting, removing or reordering
            ' items in the menu shifts every caption after that point onto the wrong entry in all
            ' three branches.
            With ContextL80
                ' These are WinForms menu items indexed from 0. An index equal to or above the
                ' collection's Count throws ArgumentOutOfRangeException, which ends set_prompts at
                ' that line and leaves the submenus, grid headers and group titles in their
                ' previous language.
                .MenuItems(0).Text = "Adiciona Nova Encomenda"
                .MenuItems(1).Text = "Visualiza Encomenda"
                .MenuItems(2).Text = "Imprime"
                .MenuItems(4).Text = "Elimina"
                .MenuItems(6).Text = "Altera o Cliente"
                .MenuItems(7).Text = "Notas Diversas"
                .MenuItems(8).Text = "Total de Encomendas"
                .MenuItems(10).Text = "Pesquisa"
                .MenuItems(11).Text = "Sequência de Visualização"
                ' Index 13 is the highest position written, so the context menu must hold at least
                ' fourteen items for this block to complete.
                .MenuItems(13).Text = "Digitalização de Documentos"
            End With

            ' Submenus are also addressed by position under their parent's index. Entry 1 under
            ' item 0 is never set. Only items 0, 1, 2, 10 and 11 get submenu captions.
            With ContextL80.MenuItems
                ' Each submenu is reached through its parent's own MenuItems collection, so two
                ' positions must stay valid at once. For example, Item(2).MenuItems(5) needs item
                ' 2 to exist and to hold at least six children.
                .Item(0).MenuItems(0).Text = "Encomenda para um Cliente já existênte"
                .Item(0).MenuItems(2).Text = "Cria Encomenda a partir de um Orçamento"

                ' Only entries 0 and 1 of item 1 are written, so that submenu needs at least two
                ' children for these lines to succeed.
                .Item(1).MenuItems(0).Text = "Cabeçalho"
                .Item(1).MenuItems(1).Text = "Detalhes"

                .Item(2).MenuItems(0).Text = "Nota de Encomenda"
                .Item(2).MenuItems(1).Text = "Carta em Word"
                .Item(2).MenuItems(2).Text = "Posição da Encomenda"
                ' Entry 3 of the print submenu sits between the order-position entry and the
                ' barcode entries and receives no text from any branch, so its caption stays
                ' whatever the designer gave it.
                .Item(2).MenuItems(4).Text = "Imprime Código de Barras"
                .Item(2).MenuItems(5).Text = "Códigos de Barras para um Documento"

                ' Items 10 and 11 get identical child captions in the same sequence in every
                ' branch: order, then client, then date. Their submenus are therefore expected to
                ' list the same three choices at the same positions.
                .Item(10).MenuItems(0).Text = "Encomenda"
                .Item(10).MenuItems(1).Text = "Cliente"
                .Item(10).MenuItems(2).Text = "Data"

                .Item(11).MenuItems(0).Text = "Encomenda"
                .Item(11).MenuItems(1).Text = "Cliente"
                .Item(11).MenuItems(2).Text = "Data"
            End With

            'header vci-grid
            With Grid1
                ' Captions start at column 1. Column 0 is left untouched, and in C1FlexGrid it is
                ' the fixed header column by default. These are display captions only, so the
                ' columns must stay in this order for the headers to match the data.
                .Cols(1).Caption = "Cliente"
                .Cols(2).Caption = "Data"
                .Cols(3).Caption = "Numero"
                .Cols(4).Caption = "Nome"
                .Cols(5).Caption = "Sit"
                .Cols(6).Caption = "Local"
                .Cols(7).Caption = "Vend"
                .Cols(8).Caption = "Moeda"
                .Cols(9).Caption = "Valor"
                ' Column 10 is the last one captioned, so the grid needs at least eleven columns,
                ' counting the untouched column 0, before this block runs. A smaller grid makes
                ' Cols reject the index.
                .Cols(10).Caption = "Ref"
            End With

            'groups
            With eBar
                ' The side-bar groups are addressed by position 0 to 5. Adding or reordering
                ' groups changes which title lands on which group.
                .Groups(0).Text = "Faturação"
                ' eBar_AfterGroupExpand reads a group's text to choose m_next_prg, so these titles
                ' decide which of its branches can match. For example, group 0 titled Faturação
                ' takes the branch that resets mInvFiltro to All and sets m_next_prg to PCF180.
                .Groups(1).Text = "Encomendas"
                .Groups(2).Text = "Orçamentos"
                .Groups(3).Text = "Recebido"
                .Groups(4).Text = "A Receber"
                .Groups(5).Text = "Testes"
            End With


        ElseIf mLang = "e" Then
            ' This branch also sets "miUtilMessage", "miUtilMelhores", context item 13 and print
            ' submenu entries 4 and 5, which the other branches set in their own languages.
            MyBase.Text = "Lasernet 2000 - Client Orders"

            ' All three branches write the same set of main-menu keys. Unlike the toolbar
            ' captions, the main menu is therefore fully replaced on every switch between these
            ' languages.
            With MainMenu0L.Tools
                .Item("miEncCli").SharedProps.Caption = "Options"

                .Item("miAddNewCli").SharedProps.Caption = "Add new Client"
                .Item("miAddNewForn").SharedProps.Caption = "Add new Supplier"
                .Item("miAddNewProd").SharedProps.Caption = "Add new Product"
                .Item("miMapas").SharedProps.Caption = "Reports"

                .Item("miPend").SharedProps.Caption = "Pending Orders"
                .Item("miitemsPend").SharedProps.Caption = "List of Order Items"
                .Item("miEncPend").SharedProps.Caption = "List of Orders"

                .Item("miAll").SharedProps.Caption = "All Orders"
                .Item("miitemsAll").SharedProps.Caption = "List of Order Items"
                .Item("miEncAll").SharedProps.Caption = "List of Orders"

                .Item("miLate").SharedProps.Caption = "Late Orders"
                .Item("miitemsLate").SharedProps.Caption = "List of Order Items"
                .Item("miEncLate").SharedProps.Caption = "List of Orders"

                .Item("miComp").SharedProps.Caption = "Completed Orders"
                .Item("miitemsComp").SharedProps.Caption = "List of Order Items"
                .Item("miEncComp").SharedProps.Caption = "List of Orders"

                ' As in the Portuguese block, this key stands alone, with no items and orders pair
                ' following it.
                .Item("miWaitProc").SharedProps.Caption = "Orders Waiting to be Processed"

                .Item("miBase").SharedProps.Caption = "Basic Files"
                .Item("miBaseCli").SharedProps.Caption = "Clients File"
                .Item("miBaseSupp").SharedProps.Caption = "Suppliers File"
                .Item("miBaseProd").SharedProps.Caption = "Products File"
                .Item("miBaseTab").SharedProps.Caption = "Miscellaneous Tables"
                .Item("miBaseTabBan").SharedProps.Caption = "Banks"
                .Item("miBaseTabMoe").SharedProps.Caption = "Currencies"
                .Item("miBaseTabVend").SharedProps.Caption = "Salespersons"
                .Item("miBaseTabDesc").SharedProps.Caption = "Discounts"
                .Item("miBaseTabWareh").SharedProps.Caption = "Warehouses"
                .Item("miBaseTabFam").SharedProps.Caption = "Families"
                .Item("miBaseTabTipos").SharedProps.Caption = "Client Types"
                .Item("miBaseTabReg").SharedProps.Caption = "Regions"
                .Item("miBaseTabMet").SharedProps.Caption = "Payment Methods"
                .Item("miBaseMemos").SharedProps.Caption = "Memos/Miscellaneous Remarks"

                .Item("miUtil").SharedProps.Caption = "Utilities"
                .Item("miUtilEmail").SharedProps.Caption = "Send Mail"
                ' This key is also set in the other languages.
                .Item("miUtilMessage").SharedProps.Caption = "Send Message"
                .Item("miUtilCalc").SharedProps.Caption = "Calculator"
                .Item("miUtilCalend").SharedProps.Caption = "Calendar"
                .Item("miUtilLang").SharedProps.Caption = "Language"
                .Item("miUtilLangPort").SharedProps.Caption = "Portuguese"
                .Item("miUtilLangEng").SharedProps.Caption = "English"
                .Item("miUtilLangSpa").SharedProps.Caption = "Spanish"
                .Item("miUtilLangFre").SharedProps.Caption = "Franch"
                .Item("miUtilConfig").SharedProps.Caption = "Database Location"
                ' This key is also set in the other languages.
                .Item("miUtilMelhores").SharedProps.Caption = "Best Clients"

                .Item("miHelp").SharedProps.Caption = "Help"
                .Item("miHelpManual").SharedProps.Caption = "Manual"
                .Item("miWebPage").SharedProps.Caption = "Web Page"
                .Item("miHelpReadme").SharedProps.Caption = "Readme"
                .Item("miHelpVersion").SharedProps.Caption = "Version"
            End With

            ' This block sets only five toolbar captions. The other tools keep their current
            ' captions.
            With Toolbar1.Toolbars(0).Tools
                .Item("Ajuda").SharedProps.Caption = "Help"
                ' The Forn tool is labelled Supp here while its key stays Forn. Keys remain
                ' Portuguese in every branch, and only the displayed text changes.
                .Item("Forn").SharedProps.Caption = "Supp"
                .Item("Calend").SharedProps.Caption = "Calen"
                .Item("Notas").SharedProps.Caption = "Notes"
                .Item("Saída").SharedProps.Caption = "Exit"
            End With

            With Toolbar1.Toolbars(0).Tools
                ' This list covers the same eleven keys as the Portuguese tooltips, in the same
                ' sequence.
                .Item("Ajuda").SharedProps.ToolTipText = "Online Manual"
                .Item("Clientes").SharedProps.ToolTipText = "Clients File"
                .Item("Prod").SharedProps.ToolTipText = "Products File"
                .Item("Forn").SharedProps.ToolTipText = "Suppliers File"
                .Item("Pg Up").SharedProps.ToolTipText = "Previous Page"
                .Item("Pg Dn").SharedProps.ToolTipText = "Next Page"
                .Item("Calc").SharedProps.ToolTipText = "Calculator"
                .Item("Calend").SharedProps.ToolTipText = "Calendar"
                .Item("Notas").SharedProps.ToolTipText = "Miscellaneous Remarks"
                .Item("Email").SharedProps.ToolTipText = "Send EMails"
                .Item("Saída").SharedProps.ToolTipText = "Exit this program"
            End With

            ' The same positions as in the Portuguese block are written, so each English text
            ' lands on whichever entry holds that position now. For example, Delete an Order goes
            ' to the item at index 4.
            With ContextL80
                .MenuItems(0).Text = "Add New Order"
                .MenuItems(1).Text = "View an Order"
                .MenuItems(2).Text = "Print"
                .MenuItems(4).Text = "Delete an Order"
                .MenuItems(6).Text = "Change the Client"
                .MenuItems(7).Text = "Remarks"
                .MenuItems(8).Text = "Order Totals"
                .MenuItems(10).Text = "Search"
                .MenuItems(11).Text = "Change View Sequence"
                ' Index 13 is set in every branch.
                .MenuItems(13).Text = "Document Scanning"
            End With

            With ContextL80.MenuItems
                .Item(0).MenuItems(0).Text = "Order for an existing Client"
                .Item(0).MenuItems(2).Text = "Create Order from a Quote"

                .Item(1).MenuItems(0).Text = "Header"
                .Item(1).MenuItems(1).Text = "Details"

                ' The print submenu entries map one for one by position to the Portuguese ones, at
                ' 0, 1, 2, 4 and 5.
                .Item(2).MenuItems(0).Text = "Order Form"
                .Item(2).MenuItems(1).Text = "Word Document"
                .Item(2).MenuItems(2).Text = "Order Status"
                ' Print submenu entries 4 and 5 are set in every branch. Entry 3 is skipped.
                .Item(2).MenuItems(4).Text = "Print a Barcode"
                .Item(2).MenuItems(5).Text = "Barcodes for a Document"

                .Item(10).MenuItems(0).Text = "Order"
                .Item(10).MenuItems(1).Text = "Client"
                .Item(10).MenuItems(2).Text = "Date"

                .Item(11).MenuItems(0).Text = "Order"
                .Item(11).MenuItems(1).Text = "Client"
                .Item(11).MenuItems(2).Text = "Date"
            End With

            'header vci-grid
            With Grid1
                ' Abbreviations differ between languages: column 5 reads Sta here and Sit
                ' elsewhere, and column 7 reads Sales here and Vend elsewhere. Every branch still
                ' describes the same column positions with them.
                .Cols(1).Caption = "Client"
                .Cols(2).Caption = "Date"
                .Cols(3).Caption = "Number"
                .Cols(4).Caption = "Name"
                .Cols(5).Caption = "Sta"
                .Cols(6).Caption = "Local"
                .Cols(7).Caption = "Sales"
                .Cols(8).Caption = "Currency"
                .Cols(9).Caption = "Value"
                .Cols(10).Caption = "Ref"
            End With

            'groups
            With eBar
                ' eBar_AfterGroupExpand tests Portuguese strings such as Faturação, Orçamentos and
                ' Recebido. With these English titles, none of its branches is taken on expand, so
                ' m_next_prg and the filters keep their earlier values, while mPointer, mLast and
                ' mGrupo are still assigned.
                .Groups(0).Text = "Invoicing"
                .Groups(1).Text = "Orders"
                .Groups(2).Text = "Quotes"
                .Groups(3).Text = "Received"
                .Groups(4).Text = "Receivals"
                .Groups(5).Text = "Tests"
            End With

        ElseIf mLang = "s" Then
            ' This branch follows the same shape as the English one. It shares the same gaps in
            ' the toolbar captions.
            MyBase.Text = "Lasernet 2000 - Pedidos de Clientes"

            With MainMenu0L.Tools
                .Item("miEncCli").SharedProps.Caption = "Opciones"

                .Item("miAddNewCli").SharedProps.Caption = "Adiciona nuevo Cliente"
                .Item("miAddNewForn").SharedProps.Caption = "Adiciona nuevo Provedor"
                .Item("miAddNewProd").SharedProps.Caption = "Adiciona nuevo Producto"
                .Item("miMapas").SharedProps.Caption = "Impression de Listados"

                .Item("miPend").SharedProps.Caption = "Encomendas Pendientes"
                .Item("miitemsPend").SharedProps.Caption = "Lista de Itens de Pedidos"
                .Item("miEncPend").SharedProps.Caption = "Lista de Encomendas"

                .Item("miAll").SharedProps.Caption = "Todas as Encomendas"
                .Item("miitemsAll").SharedProps.Caption = "Lista de Itens de Pedidos"
                .Item("miEncAll").SharedProps.Caption = "Lista de Encomendas"

                .Item("miLate").SharedProps.Caption = "Encomendas Atrazadas"
                .Item("miitemsLate").SharedProps.Caption = "Lista de Itens de Pedidos"
                .Item("miEncLate").SharedProps.Caption = "Lista de Encomendas"

                .Item("miComp").SharedProps.Caption = "Encomendas Completas"
                .Item("miitemsComp").SharedProps.Caption = "Lista de Itens de Pedidos"
                .Item("miEncComp").SharedProps.Caption = "Lista de Encomendas"

                .Item("miWaitProc").SharedProps.Caption = "Encomendas Aguardando Processamento"

                .Item("miBase").SharedProps.Caption = "Ficheiros Base"
                .Item("miBaseCli").SharedProps.Caption = "Ficheiro de Clientes"
                .Item("miBaseSupp").SharedProps.Caption = "Ficheiro de Fornecedores"
                .Item("miBaseProd").SharedProps.Caption = "Ficheiro de Produtos"
                .Item("miBaseTab").SharedProps.Caption = "Visualiza Tabelas"
                .Item("miBaseTabBan").SharedProps.Caption = "Bancos"
                .Item("miBaseTabMoe").SharedProps.Caption = "Monedas"
                .Item("miBaseTabVend").SharedProps.Caption = "Vendedores"
                .Item("miBaseTabDesc").SharedProps.Caption = "Descuentos"
                .Item("miBaseTabWareh").SharedProps.Caption = "Almacens"
                .Item("miBaseTabFam").SharedProps.Caption = "Familias"
                .Item("miBaseTabTipos").SharedProps.Caption = "Tipos de Cliente"
                .Item("miBaseTabReg").SharedProps.Caption = "Regiones"
                .Item("miBaseTabMet").SharedProps.Caption = "Metodos de Pago"
                .Item("miBaseMemos").SharedProps.Caption = "Memos/Notas Diversas"

                .Item("miUtil").SharedProps.Caption = "Utilitários"
                .Item("miUtilEmail").SharedProps.Caption = "Email"
                .Item("miUtilCalc").SharedProps.Caption = "Calculadora"
                .Item("miUtilCalend").SharedProps.Caption = "Calendário"
                .Item("miUtilLang").SharedProps.Caption = "Linguagem"
                .Item("miUtilLangPort").SharedProps.Caption = "Português"
                .Item("miUtilLangEng").SharedProps.Caption = "Inglês"
                .Item("miUtilLangSpa").SharedProps.Caption = "Espanhol"
                .Item("miUtilLangFre").SharedProps.Caption = "Francês"
                .Item("miUtilConfig").SharedProps.Caption = "Localização da Base de Dados"
                .Item("miUtilMessage").SharedProps.Caption = "Enviar Mensaje"
                .Item("miUtilMelhores").SharedProps.Caption = "Mejores Clientes"

                .Item("miHelp").SharedProps.Caption = "Ajuda"
                .Item("miHelpManual").SharedProps.Caption = "Manual"
                .Item("miWebPage").SharedProps.Caption = "Pagina en la Internet"
                .Item("miHelpReadme").SharedProps.Caption = "Leia-me (Readme)"
                .Item("miHelpVersion").SharedProps.Caption = "Versão"
            End With

            ' Like the English block, this sets five captions. The rest keep whatever text they
            ' last had.
            With Toolbar1.Toolbars(0).Tools
                ' Again only five captions are written. Notas is assigned even though it matches
                ' the Portuguese caption. This still matters when switching from English, where
                ' the tool would otherwise keep reading Notes.
                .Item("Ajuda").SharedProps.Caption = "Ayuda"
                .Item("Forn").SharedProps.Caption = "Prov"
                .Item("Calend").SharedProps.Caption = "Calen"
                .Item("Notas").SharedProps.Caption = "Notas"
                .Item("Saída").SharedProps.Caption = "Salida"
            End With

            With Toolbar1.Toolbars(0).Tools
                .Item("Ajuda").SharedProps.ToolTipText = "Manual en Linea"
                .Item("Clientes").SharedProps.ToolTipText = "Fichero de Clientes"
                .Item("Prod").SharedProps.ToolTipText = "Fichero de Productos"
                .Item("Forn").SharedProps.ToolTipText = "Fichero de Proveedores"
                .Item("Pg Up").SharedProps.ToolTipText = "Pagina Anterior"
                .Item("Pg Dn").SharedProps.ToolTipText = "Pagina Siguiente"
                .Item("Calc").SharedProps.ToolTipText = "Calculadora"
                .Item("Calend").SharedProps.ToolTipText = "Calendario"
                .Item("Notas").SharedProps.ToolTipText = "Anotaciones Diversas"
                .Item("Email").SharedProps.ToolTipText = "Envio de EMails"
                .Item("Saída").SharedProps.ToolTipText = "Salir de este programa"
            End With

            ' This uses the same positional indices as the other branches.
            With ContextL80
                .MenuItems(0).Text = "Nuevo Pedido"
                .MenuItems(1).Text = "Ver un Pedido"
                .MenuItems(2).Text = "Imprimir"
                .MenuItems(4).Text = "Borrar un Pedido"
                .MenuItems(6).Text = "Mudar el Cliente"
                .MenuItems(7).Text = "Annotaciones"
                .MenuItems(8).Text = "Total de Pedidos"
                .MenuItems(10).Text = "Pesquisar"
                .MenuItems(11).Text = "Cambia la Sequencia"
                .MenuItems(13).Text = "Escaneo de Documentos"
            End With

            ' Entry 1 under item 0 and entry 3 under item 2 are passed over here as well, so those
            ' two submenu entries never carry Spanish text.
            With ContextL80.MenuItems
                .Item(0).MenuItems(0).Text = "Padido para un Clinte ya Existente"
                .Item(0).MenuItems(2).Text = "Cria Pedido a partir de una Oferta"

                .Item(1).MenuItems(0).Text = "Cabecera"
                .Item(1).MenuItems(1).Text = "Detales"

                .Item(2).MenuItems(0).Text = "Formulario del Pedido"
                .Item(2).MenuItems(1).Text = "Documento en Word"
                .Item(2).MenuItems(2).Text = "Situacione del Pedido"
                .Item(2).MenuItems(4).Text = "Imprimir Codigo de Barras"
                .Item(2).MenuItems(5).Text = "Codigos de Barras para un Documento"

                .Item(10).MenuItems(0).Text = "Pedido"
                .Item(10).MenuItems(1).Text = "Cliente"
                .Item(10).MenuItems(2).Text = "Fecha"

                .Item(11).MenuItems(0).Text = "Pedido"
                .Item(11).MenuItems(1).Text = "Cliente"
                .Item(11).MenuItems(2).Text = "Fecha"
            End With

            'header vci-grid
            With Grid1
                ' Each branch writes all ten captions, including ones that barely change, such as
                ' Local and Ref. No header therefore keeps the previous language after a switch.
                .Cols(1).Caption = "Cliente"
                .Cols(2).Caption = "Fecha"
                .Cols(3).Caption = "Numero"
                .Cols(4).Caption = "Nombre"
                .Cols(5).Caption = "Sit"
                .Cols(6).Caption = "Local"
                .Cols(7).Caption = "Vend"
                .Cols(8).Caption = "Moneda"
                .Cols(9).Caption = "Valor"
                .Cols(10).Caption = "Ref"
            End With

            'groups
            With eBar
                ' These titles differ from the strings eBar_AfterGroupExpand tests. Faturacion
                ' lacks the cedilla and tilde of Faturação, and Recibido and A Recibir differ from
                ' Recebido and A Receber, so none of its branches match after this language is
                ' applied.
                .Groups(0).Text = "Faturacion"
                .Groups(1).Text = "Pedidos"
                .Groups(2).Text = "Ofiertas"
                .Groups(3).Text = "Recibido"
                .Groups(4).Text = "A Recibir"
                ' Testes is also the Portuguese title, so the sixth group reads the same in both
                ' of these languages, and only the English branch changes it, to Tests.
                .Groups(5).Text = "Testes"
            End With

        End If

    End Function

End Class
