' Drives the navigator sidebar and context-menu actions of a receipts listing form. Expanding a
' navigator group resets the paging state and that group's filter to "All", and stores a program
' code in m_next_prg. Clicking a node sets the receipt filter and redraws the list through
' Show_Data. The edit menu items perform no database work themselves: each one highlights the grid
' focus and records the pending action in mFunction with mGridActive set. Printing passes mNumber
' and the chosen format to xPrintRec.
Imports System.Data.SqlClient
Imports PureComponents.Navigator

Partial Public Class PCF580_Lista
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Group text is matched against exact literal captions. A caption that matches nothing still
    ''' resets mPointer and mLast, but leaves every filter and m_next_prg unchanged.
    ''' </summary>
    Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) Handles eBar.AfterGroupExpand

        mGrupo = oGroup.Text
        ' Changing group moves paging back to the start and marks "580" as the last program
        ' visited.
        mPointer = 0
        mLast = "580"

        If mGrupo = "Faturação" Then
            mInvFiltro = "All"
            m_next_prg = "PCF180"
            'Invoice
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
            ' The four supplier-side groups all reset the same mForFiltro, so they differ only in
            ' the m_next_prg code they store.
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
    ''' Only the receipt filter mRecFiltro is set here. Node text outside these six captions keeps
    ''' the current filter but still resets mPointer and redraws.
    ''' </summary>
    Private Sub eBar_NodeMouseClick(ByVal e As System.EventArgs, ByVal oNode As PureComponents.Navigator.Node) Handles eBar.NodeMouseClick

        Dim mText As Object = oNode.Text
        mPointer = 0
        Select Case mText
            'Repayment  Filter
            Case "Todos"
                mRecFiltro = "All"
            Case "Cheques"
                mRecFiltro = "Che"
            Case "Pré-datados"
                mRecFiltro = "Pre"
            Case "Letras"
                mRecFiltro = "Let"
            Case "N/Crédito"
                mRecFiltro = "Cre"
            Case "Rec Provº"
                mRecFiltro = "RProv"
        End Select

        ' Show_Data runs on every node click, so the list is rebuilt from the first position with
        ' the current filter.
        Show_Data()
    End Sub
#End Region
    Private Sub PCF580_Lista_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        Grid1.Focus()

    End Sub

    ''' <summary>
    ''' Selecting the menu item only arms the grid. The solid green focus rectangle shows the
    ''' current row, and mFunction tells later grid handling which action to apply.
    ''' </summary>
    Private Sub miPrintRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintRec.Click


        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "PrintRec"
        mGridActive = True

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        NicePanel1.Visible = False
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Dim mFormat As Object

        ' Format "1" is sent with 2 as the third argument and format "2" with 1. For example, with
        ' rbFormat2 checked the call is xPrintRec(mNumber, "2", 1, "Rec").
        If rbFormat1.Checked = True Then
            mFormat = "1"
            xPrintRec(mNumber, mFormat, 2, "Rec")
        Else
            mFormat = "2"
            xPrintRec(mNumber, mFormat, 1, "Rec")
        End If
        ' The options panel is hidden whichever format was printed, matching the behaviour of
        ' btnCancel.
        NicePanel1.Visible = False

    End Sub


    Private Sub miNotaDev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' ShowDialog blocks this form until the return-note window closes.
        Dim f As New PCF582_Nota_Devolução
        f.ShowDialog()

    End Sub

    Private Sub miModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miModify.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Modify"
        mGridActive = True

    End Sub

    Private Sub miCCorr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCCorr.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "CCorr"
        mGridActive = True

    End Sub

    Private Sub miCLet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCLet.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "CLet"
        mGridActive = True

    End Sub

    ''' <summary>
    ''' Delete follows the same arming pattern as the other menu items, so it only records "Delete"
    ''' in mFunction here.
    ''' </summary>
    Private Sub miDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDel.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Delete"
        mGridActive = True

    End Sub

    Public Function set_prompts(ByVal mLang As String)

    End Function

    Private Sub rbFormat1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbFormat1.CheckedChanged

    End Sub

    Private Sub rbFormat2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbFormat2.CheckedChanged
    End Sub
End Class
