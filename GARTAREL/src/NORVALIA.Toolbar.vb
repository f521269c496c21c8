' Handles the toolbar, main menu, filter and sequence controls of the NORVALIA form. Most
' grid-bound commands do no work on the spot: they give Grid2 a solid, dark sea green focus
' highlight, store a mode word in Dranovik1.mFunction and set mGridActive, leaving the action to
' whatever later reads that shared state. Other commands open modal dialogs or start a helper
' program. The filter and sequence controls write mFilter or mSeqP on Dranovik1 and then call
' Show_Data, so those values must be set before the reload runs.
Imports C1.Win.C1FlexGrid
Imports Infragistics.Win.UltraWinToolbars
Imports C1.C1Excel
Imports C1.Win.C1Sizer
Imports Infragistics.Win.UltraWinTabControl
Partial Public Class NORVALIA
    Inherits System.Windows.Forms.Form

    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        ' Keys are matched exactly, accents and spaces included, so renaming a tool means changing
        ' the matching Case. A key with no Case does nothing.
        Select Case e.Tool.Key
            Case "Retorna"
                ' Disposes the form itself rather than hiding it.
                Dispose()
            Case "Ajuda"
                MsgBox("Text de Ajuda aqui")
            Case "Ficha"
                ' This highlight block repeats in every grid-bound case. The stored mode word
                ' ("View" here) is what tells the commands apart.
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Dranovik1.mFunction = "View"
                Dranovik1.mGridActive = True

            Case "Encomendas"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Dranovik1.mFunction = "Orders"
                Dranovik1.mGridActive = True

            Case "Transacções"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Dranovik1.mFunction = "Trans"
                Dranovik1.mGridActive = True

            Case "Orçamentos"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Dranovik1.mFunction = "Orc"
                Dranovik1.mGridActive = True

            Case "Scanner"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Dranovik1.mFunction = "Docs"
                Dranovik1.mGridActive = True

            Case "Menu"
                ' ContextMenuStrip.Show with a Point uses screen coordinates, so the menu opens at
                ' the same spot on screen wherever the form sits.
                ContextMenuStrip1.Show(New Point(350, 110))

            Case "Teclado"
                ' The path is built from mPrgFolder plus a fixed relative part. Shell throws if
                ' the file is not there, and nothing here catches that.
                Shell(CStr(Dranovik1.mPrgFolder & "\Beldavel\Laserwin\FreeVK.exe"), AppWinStyle.NormalFocus)


            Case "Conta Corrente"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Dranovik1.mFunction = "Account"
                Dranovik1.mGridActive = True

            Case "Informação Genérica"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Dranovik1.mFunction = "Generic"
                Dranovik1.mGridActive = True

            Case "Locais"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Dranovik1.mFunction = "Local"
                Dranovik1.mGridActive = True

            Case "Totais"
                ' mFunction is set to "Cli" before the dialog opens, so the dialog can read it
                ' while it runs. The dialog is disposed once ShowDialog returns.
                Dranovik1.mFunction = "Cli"
                Dim YFrm As PCFGRA_162_Totais_de_Vendas = New PCFGRA_162_Totais_de_Vendas
                YFrm.ShowDialog()
                YFrm.Dispose()

            Case "CRM"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Dranovik1.mFunction = "Activities"
                Dranovik1.mGridActive = True

            Case "Faturas"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Dranovik1.mFunction = "Invoices"
                Dranovik1.mGridActive = True

            Case "Pg Up"
                ' Paging is passed straight to Page_Up and Page_Down. No grid state is changed
                ' here.
                Page_Up()

            Case "Pg Dn"
                Page_Down()
        End Select
    End Sub

    Private Sub sType_SelChangeCommitted(sender As Object, e As EventArgs) Handles sType.SelChange
        ' Single quotes are doubled so the typed text stays inside the SQL literal, so O'Neil
        ' becomes 'O''Neil'. Only the first character of C_TYPE is compared, so a trimmed entry
        ' longer than one character matches no row. This replaces any status filter already in
        ' mFilter.
        Dranovik1.mFilter = "SUBSTR(C_TYPE, 1, 1) = '" & Replace(Trim(sType.EditText), "'", "''") & "'"
        Show_Data()
    End Sub

    Private Sub rbActivos_CheckedChanged(sender As Object, e As EventArgs) Handles rbActivos.CheckedChanged
        ' CheckedChanged fires on the button being cleared as well as the one being checked. The
        ' Checked test makes only the newly selected button set the filter and reload.
        If rbActivos.Checked = True Then
            Dranovik1.mFilter = "(C_STATUS = 'A')"
            Show_Data()
        End If
    End Sub

    Private Sub rbTodos_CheckedChanged(sender As Object, e As EventArgs) Handles rbTodos.CheckedChanged
        If rbTodos.Checked = True Then
            ' An empty mFilter stands for no restriction.
            Dranovik1.mFilter = ""
            Show_Data()
        End If
    End Sub

    Private Sub rbCongelados_CheckedChanged(sender As Object, e As EventArgs) Handles rbCongelados.CheckedChanged
        If rbCongelados.Checked = True Then
            Dranovik1.mFilter = "(C_STATUS = 'X')"
            Show_Data()
        End If
    End Sub

    Private Sub rbCod_CheckedChanged(sender As Object, e As EventArgs) Handles rbCod.CheckedChanged
        ' With no Checked test, this also runs when rbCod is cleared. A switch between sequence
        ' buttons calls Show_Data once from each handler, and whichever runs last leaves its mSeqP
        ' value.
        Dranovik1.mSeqP = 1
        Show_Data()
    End Sub

    Private Sub rbName_CheckedChanged(sender As Object, e As EventArgs) Handles rbName.CheckedChanged
        Dranovik1.mSeqP = 2
        Show_Data()
    End Sub

    Private Sub rbSin_CheckedChanged(sender As Object, e As EventArgs) Handles rbSin.CheckedChanged
        Dranovik1.mSeqP = 3
        Show_Data()
    End Sub

    Private Sub MainMenu01_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu01.ToolClick
        Select Case e.Tool.Key
            ' Each report or entry dialog opens modally, so the menu click returns only after the
            ' dialog closes.
            Case "Novo Cliente"
                Dim YFrm As NORVALIA_Novo = New NORVALIA_Novo
                YFrm.ShowDialog()

            Case "Lista de Clientes"
                Dim YFrm As NORVALIA_Imprime = New NORVALIA_Imprime
                YFrm.ShowDialog()

            Case "Lista de Contactos"
                Dim YFrm As PCFMAP_CLI_Imprime_Contactos = New PCFMAP_CLI_Imprime_Contactos
                YFrm.ShowDialog()

            Case "Controlo Financeiro"
                Dim YFrm As PCFMAP_CLI_Print_Financeiro = New PCFMAP_CLI_Print_Financeiro
                YFrm.ShowDialog()

            ' Print and Address follow the same grid-arming pattern as the toolbar. They only
            ' store the mode and do not print anything here.
            Case "Ficha de Cliente"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Dranovik1.mFunction = "Print"
                Dranovik1.mGridActive = True

            Case "Etiquetas para Mailings"
                Dim YFrm As NORVALIA_Labels = New NORVALIA_Labels
                YFrm.ShowDialog()

            Case "Etiqueta de Endereço / Registo"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                Dranovik1.mFunction = "Address"
                Dranovik1.mGridActive = True
        End Select
    End Sub

    Private Sub btnLimpa_Click(sender As Object, e As EventArgs) Handles btnLimpa.Click
        ' Clears every filter at once, whether it came from the type selector or the status
        ' buttons, and then reloads.
        Dranovik1.mFilter = ""
        Show_Data()
    End Sub


    Private Sub mxNotes_Click(sender As Object, e As EventArgs) Handles mxNotes.Click
        ' Arms the grid with the "Notas" mode, the same way the toolbar cases do.
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mFunction = "Notas"
        Dranovik1.mGridActive = True
    End Sub

    ''' <summary>
    ''' Uses the same arming pattern with the "Ficha" mode. The toolbar's Ficha button stores "View"
    ''' instead, so the two set different modes.
    ''' </summary>
    Private Sub FichaTécnicaToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mFunction = "Ficha"
        Dranovik1.mGridActive = True
    End Sub

    Private Sub mxSeguradora_Click(sender As Object, e As EventArgs) Handles mxSeguradora.Click
        ' Opens the dialog modally. The handler does not return until the dialog is closed.
        Dim YFrm As PCFMAP_CLI_Seguradora = New PCFMAP_CLI_Seguradora
        YFrm.ShowDialog()

    End Sub
End Class
