' Handles the product list form's toolbar menu and filter controls. Menu keys open modal report
' and product dialogs. The radio buttons, the generic-code combo and the clear button set the
' shared fields mFilterPro, mSeqP and mPointerP1, then call Show_Data to reload the list, always
' assigning first so the reload sees the new values.
Imports C1.Win.C1FlexGrid
Imports Infragistics.Win.UltraWinToolbars
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports GARTAREL.PCFMAP

Partial Public Class PCFPRO_Lista
    Inherits System.Windows.Forms.Form

    Private Sub MainMenuPro_ToolClick(sender As System.Object, e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenuPro.ToolClick
        ' Most keys open a modal dialog and return once it closes; a key that matches no case does
        ' nothing.
        Select Case e.Tool.Key

            Case "Novo Produto"
                Dim myNe As New PCFPRO_Novo
                myNe.ShowDialog()
            Case "Lista de Preços"
                Dim myPr As New PCFMAP_PRO_Imprime_Preços
                myPr.ShowDialog()
            Case "Lista de Stocks"
                Dim myPr As New PCFMAP_PRO_Imprime_Stocks
                myPr.ShowDialog()
            Case "Lista de Stocks Minímos"
                Dim myPr As New PCFMAP_PRO_Minimos
                myPr.ShowDialog()
            Case "Lista de Stocks por Armazém"
                Dim myPr As New PCFMAP_PRO_Stocks_Armazem
                myPr.ShowDialog()
            Case "Lista de Ecovalores"
                Dim myPr As New PCFMAP_PRO_Ecovalores
                myPr.ShowDialog()
            Case "Etiquetas de Códigos de Barra"
                ' Opens no dialog: it gives Grid2 a visible solid focus style and records the
                ' label mode in mFunction and mGridActive before focusing the grid.
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Label"
                mGridActive = True
                Grid2.Focus()

            Case "Catálogo com Fotos"
                Dim myPr As New PCFMAP_PRO_Catalogo
                myPr.ShowDialog()


        End Select


    End Sub

    Private Sub sGen_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles sGen.SelectionChangeCommitted
        ' When mContrib matches this value, the full trimmed text filters P_REF_GEN; otherwise
        ' only its first four characters filter P_PRODUCT. For example, "AB12 Widget" gives
        ' SUBSTR(P_PRODUCT, 1, 4) = 'AB12'. Both branches set mSeqP to 4.
        If Trim(mContrib) = "502884347" Then Dim myQ = Len(Trim(sGen.Text)) : mFilterPro = "SUBSTR(P_REF_GEN, 1, " & myQ & ") = '" & SqlLiteral(Trim(sGen.Text)) & "'" : mSeqP = 4 Else Dim myQ = Len(Trim(Mid(sGen.Text, 1, 4))) : mFilterPro = "SUBSTR(P_PRODUCT, 1, " & myQ & ") = '" & SqlLiteral(Trim(Mid(sGen.Text, 1, 4))) & "'" : mSeqP = 4
        Show_Data()
    End Sub

    Private Shared Function SqlLiteral(value As String) As String
        ' Doubles single quotes so the value stays inside its SQL string literal, e.g. O'Neil
        ' becomes O''Neil.
        Return value.Replace("'", "''")
    End Function


    Private Sub rbCom_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbCom.CheckedChanged
        ' CheckedChanged also fires on the button being cleared, so the Checked guard reloads only
        ' for the newly selected stock filter, with mPointerP1 reset to 0.
        If rbCom.Checked = True Then mPointerP1 = 0 : mFilterPro = "(P_STK_INI+P_STK_QUA > 0)" : Show_Data()
    End Sub

    Private Sub rbSem_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbSem.CheckedChanged
        If rbSem.Checked = True Then mPointerP1 = 0 : mFilterPro = "(P_STK_INI+P_STK_QUA = 0)" : Show_Data()

    End Sub

    Private Sub rbTodos_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbTodos.CheckedChanged
        If rbTodos.Checked = True Then mPointerP1 = 0 : mFilterPro = "" : Show_Data()
    End Sub

    Private Sub rbCod_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbCod.CheckedChanged
        ' Sets mSeqP to 1, 2, 3 or 4 across these handlers and reloads without the Checked guard
        ' used above.
        mSeqP = 1 : Show_Data()
    End Sub

    Private Sub rbName_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbName.CheckedChanged
        mSeqP = 2 : Show_Data()
    End Sub

    Private Sub rbForn_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbForn.CheckedChanged
        mSeqP = 3 : Show_Data()
    End Sub

    Private Sub rbGen_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbGen.CheckedChanged
        mSeqP = 4 : Show_Data()
    End Sub


    Private Sub btnLimpa_Click(sender As System.Object, e As System.EventArgs) Handles btnLimpa.Click
        ' Only mFilterPro is cleared; mSeqP and mPointerP1 keep their values.
        mFilterPro = "" : Show_Data()
    End Sub


    Private Sub xiActualizaPesos_Click(sender As System.Object, e As System.EventArgs) Handles xiActualizaPesos.Click
        Dim myP As New PCFPRO_ActualizaPesos
        myP.ShowDialog()
    End Sub

    Private Sub xPrintRotação_Click(sender As System.Object, e As System.EventArgs) Handles xPrintRotação.Click
        Dim myRota As New PCFMAP_PRO_Rotacao
        myRota.ShowDialog()
    End Sub

End Class
