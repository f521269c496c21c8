' Handles keyboard, mouse and toolbar input for the list grid of this form. Letter keys either
' open a context menu or dialog directly, or "arm" the grid: they store an action name in
' Lasernet1.mFunction, set mGridActive and change the grid's focus styling. A later Enter while
' the grid is armed calls xDecideWhatToDo, and Escape or a right-click disarms it and restores the
' normal styling. Toolbar clicks handle paging and the two totals dialogs here, and pass every
' other tool key on to Lasernet1.xToolBar1Click.
Partial Public Class PCF180_Lista
    Inherits System.Windows.Forms.Form

    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        ' Asc turns the typed character into its code so it can be compared with Keys.Escape (27)
        ' and Keys.Enter (13).
        Dim mKeyAscii As Short = Asc(e.KeyChar)
        'Button .. or that (in some keyboards) generates a MENU escape scancode when (VB6) pressed ESC- Escape
        If mKeyAscii = Keys.Escape Then
            ' Disarming clears the flag and puts back the same grid settings and colour that
            ' Grid1_MouseUp restores on a right-click.
            Lasernet1.mGridActive = False
            Grid1.FocusRect = 0
            Grid1.HighLight = 0
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.LightGoldenrodYellow
            'Button .. or that (in some keyboards) generates a MENU escape scancode when (VB6) pressed slash
        ElseIf e.KeyChar = "/" Then
            ' All three menus open at the same fixed point relative to this form, wherever the
            ' grid's current row is.
            Context180X.Show(Me, New Point(550, 300))
            'Att - add a Lot
        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then
            SubMenu3.Show(Me, New Point(550, 300))
        ElseIf e.KeyChar = "V" Or e.KeyChar = "v" Then
            SubMenu1.Show(Me, New Point(550, 300))
        ElseIf e.KeyChar = "I" Or e.KeyChar = "i" Then
            ' This arming block is repeated for I, R, F, M, S and N, and only the string stored in
            ' mFunction differs between them.
            Grid1.HighLight = 2
            Grid1.FocusRect = 3
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            Lasernet1.mFunction = "Print Fact"
            Lasernet1.mGridActive = True
        ElseIf e.KeyChar = "R" Or e.KeyChar = "r" Then
            Grid1.HighLight = 2
            Grid1.FocusRect = 3
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            Lasernet1.mFunction = "Reopen"
            Lasernet1.mGridActive = True
        ElseIf e.KeyChar = "F" Or e.KeyChar = "f" Then
            Grid1.HighLight = 2
            Grid1.FocusRect = 3
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            Lasernet1.mFunction = "Close"
            Lasernet1.mGridActive = True
        ElseIf (e.KeyChar = "M" Or e.KeyChar = "m") And Lasernet1.mAutorizaRentabilidades = "S" Then
            Grid1.HighLight = 2
            Grid1.FocusRect = 3
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            Lasernet1.mFunction = "Modify"
            Lasernet1.mGridActive = True
            'Button .. GERAL
        ElseIf (e.KeyChar = "G" Or e.KeyChar = "g") And Lasernet1.mAutorizaRentabilidades = "S" Then
            ' The dialog is shown modally and disposed once it closes, which is the same path as
            ' the "Totais" toolbar tool.
            Dim Frm As New PCFGRA_182_Total_Faturas
            Frm.ShowDialog()
            Frm.Dispose()
            'Button .. or that (in some keyboards) generates a MENU escape scancode when (VB6) pressed T (???)
        ElseIf (e.KeyChar = "T" Or e.KeyChar = "t") And Lasernet1.mAutorizaRentabilidades = "S" Then
            Dim Frm As New PCFGRA_181_Total_Vendas
            Frm.ShowDialog()
            Frm.Dispose()
        ElseIf (e.KeyChar = "P" Or e.KeyChar = "p") And Lasernet1.mAutorizaRentabilidades = "S" Then
            SubMenu2.Show(Me, New Point(550, 300))
        ElseIf (e.KeyChar = "S" Or e.KeyChar = "s") And Lasernet1.mAutorizaRentabilidades = "S" Then
            Grid1.HighLight = 2
            Grid1.FocusRect = 3
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            Lasernet1.mFunction = "Account"
            Lasernet1.mGridActive = True
        ElseIf e.KeyChar = "N" Or e.KeyChar = "n" Then
            Grid1.HighLight = 2
            Grid1.FocusRect = 3
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            Lasernet1.mFunction = "Notes"
            Lasernet1.mGridActive = True
        Else
            ' Enter does something only while the grid is armed. Any other unlisted key is
            ' ignored.
            If mKeyAscii = Keys.Enter And Lasernet1.mGridActive = True Then xDecideWhatToDo()
        End If
    End Sub
    Private Sub Grid1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Grid1.MouseUp
        ' A right-click disarms the grid only while it is armed, so other right-clicks leave the
        ' grid styling unchanged.
        If Lasernet1.mGridActive = True And e.Button = Windows.Forms.MouseButtons.Right Then
            Lasernet1.mGridActive = False
            Grid1.FocusRect = 0
            Grid1.HighLight = 0
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.LightGoldenrodYellow
        End If
    End Sub

    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        If e.Tool.Key = "Pg Up" Then
            Page_Up()
        ElseIf e.Tool.Key = "Pg Dn" Then
            Page_Down()
        ElseIf e.Tool.Key = "Totais" Then
            Dim Frm As New PCFGRA_182_Total_Faturas
            Frm.ShowDialog()
            Frm.Dispose()
        ElseIf e.Tool.Key = "Vendas" Then
            Dim Frm As New PCFGRA_181_Total_Vendas
            Frm.ShowDialog()
            Frm.Dispose()
        Else
            ' Any tool key not handled above goes to Lasernet1 together with the toolbar, the
            ' context menu and this form.
            Lasernet1.xToolBar1Click(Toolbar1, e.Tool.Key, Context180X, Me)
        End If

    End Sub

End Class
