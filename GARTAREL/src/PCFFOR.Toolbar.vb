' Handles clicks on the form's main menu and its toolbar by matching each tool's Key string. Some
' keys open a modal dialog, page the grid, show the context menu or start an on-screen keyboard
' program. The record keys instead put Grid2 into focus-highlight mode, store a mode word in
' Lasernet1.mFunction and set mGridActive to True. No record is opened in this file. The Key
' strings must match the tool keys exactly, because an unmatched key does nothing.
Imports C1.Win.C1FlexGrid
Imports Infragistics.Win.UltraWinToolbars

Partial Public Class PCFFOR
    Inherits System.Windows.Forms.Form

#Region "Declarações"

    Private Sub MainMenu01_ToolClick(sender As Object, e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu01.ToolClick
        ' Keys are compared as whole strings, and a key not listed here falls through with no
        ' effect.
        Select Case e.Tool.Key
            Case "Novo Fornecedor"
                Dim NewFornecedor As New PCFFOR_Novo
                ' ShowDialog blocks this handler until the new-supplier dialog closes.
                NewFornecedor.ShowDialog()
            Case "Lista de Fornecedores"
                Dim ListaFornecedores As New PCFMAP_FOR_Lista_Fornecedores
                ListaFornecedores.ShowDialog()
            Case "Ficha de Fornecedor"
                ' HighLight WithFocus and a solid rectangle with a DarkSeaGreen back colour mark
                ' the focused cell. The same block recurs for every grid-driven key, and only the
                ' mFunction word differs, here Print.
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Lasernet1.mFunction = "Print"
                Lasernet1.mGridActive = True
            Case "Etiquetas para mailings"
                Dim EtiquetasMailings As New PCFFOR_Labels
                EtiquetasMailings.ShowDialog()
            Case "Etiqueta de Endereço / Registo"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Lasernet1.mFunction = "Address"
                Lasernet1.mGridActive = True
        End Select
    End Sub

    Private Sub btnLimpa_Click(sender As Object, e As EventArgs) Handles btnLimpa.Click
        ' The filter is emptied before Show_Data is called, so Show_Data sees an empty mFilter.
        Lasernet1.mFilter = ""
        Show_Data()
    End Sub

#End Region

#Region "Toolbar1"

    Private Sub Toolbar1_ToolClick_1(sender As Object, e As ToolClickEventArgs) Handles Toolbar1.ToolClick
        Select Case e.Tool.Key
            Case "Retorna"
                ' Dispose closes and releases the form, and Return then leaves the handler at
                ' once.
                Me.Dispose()
                Return

            Case "Ajuda"
                MsgBox("Texto de Ajuda aqui")

            Case "Ficha"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                ' Same grid setup as the other record keys, with the mode word View.
                Lasernet1.mFunction = "View"
                Lasernet1.mGridActive = True

            Case "Encomendas"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Lasernet1.mFunction = "Orders"
                Lasernet1.mGridActive = True

            Case "Transacções"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Lasernet1.mFunction = "Transactions"
                Lasernet1.mGridActive = True

            Case "Scanner"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Lasernet1.mFunction = "Docs"
                Lasernet1.mGridActive = True

            Case "Conta Corrente"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Lasernet1.mFunction = "Account"
                Lasernet1.mGridActive = True

            Case "CRM"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Lasernet1.mFunction = "Activities"
                Lasernet1.mGridActive = True

            Case "Faturas"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Lasernet1.mFunction = "Invoices"
                Lasernet1.mGridActive = True


            Case "Pg Up"
                Page_Up()

            Case "Pg Dn"
                Page_Down()

            Case "Menu"
                ' Show with a Point uses screen coordinates, so the menu opens at 350,110 on the
                ' screen wherever the form is placed.
                ContextMenuStrip1.Show(New Point(350, 110))

            Case "Teclado"
                ' The executable path is mPrgFolder followed by a fixed relative path. Shell
                ' starts the program without waiting for it and raises an exception if the file
                ' cannot be found.
                Shell(Lasernet1.mPrgFolder & "\Beldavel\Laserwin\FreeVK.exe", AppWinStyle.NormalFocus)

        End Select

    End Sub

#End Region

End Class
