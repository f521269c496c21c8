' Handles the list form's context menu by changing shared state and then redrawing the list. Most
' handlers write settings into Dranovik1, such as the function mode, search kind, filter, sort
' order and row pointer. The form's own mSoPorPagar field holds the paid or unpaid choice.
' Handlers that open a search or payment dialog show it modally, dispose it once it closes, and
' only then call Show_Data. As a result, Show_Data always reads whatever state the handler or the
' dialog left behind.
Partial Public Class PCF770_Lista
    Inherits System.Windows.Forms.Form

    Private Sub miView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miView.Click
        ' Each of the four mode handlers repeats these three lines: the grid highlights its row
        ' only while it has focus, with a solid focus rectangle on a dark sea green background.
        ' The handler then stores its own mode string in mFunction and sets mGridActive to True.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Dranovik1.mFunction = "View"
        Dranovik1.mGridActive = True
    End Sub

    Private Sub miMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMod.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Dranovik1.mFunction = "Modify"
        Dranovik1.mGridActive = True
    End Sub

    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelete.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Dranovik1.mFunction = "Delete"
        Dranovik1.mGridActive = True
    End Sub

    Private Sub miCCor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCCor.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Dranovik1.mFunction = "CCorr"
        Dranovik1.mGridActive = True
    End Sub

    Private Sub miFindEnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindDoc.Click, miFindEnc2.Click
        ' Two menu items share this handler. It records the search kind and resets mCPFiltro to
        ' "All" before the dialog opens, so the dialog sees those values from its first use.
        Dranovik1.mFindInd = "Num"
        Dranovik1.mCPFiltro = "All"
        Dim MyChild As New PCFL84_Pesquisa
        MyChild.ShowDialog()
        MyChild.Dispose()
        Show_Data()

    End Sub

    Private Sub miFindFor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindFor.Click, miFindCli2.Click
        Dranovik1.mFindInd = "Cnt"
        Dranovik1.mCPFiltro = "All"
        ' Unlike the number and date searches, this handler also sets mCallFrom to "F" and opens a
        ' different search dialog.
        Dranovik1.mCallFrom = "F"
        Dim MyChild As New NORVALIA_Pesquisa
        MyChild.ShowDialog()
        MyChild.Dispose()
        Show_Data()
    End Sub

    Private Sub miFindDatF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindDate.Click, miFindDate2.Click
        Dranovik1.mFindInd = "Date"
        Dranovik1.mCPFiltro = "All"
        Dim MyChild As New PCFL84_Pesquisa
        MyChild.ShowDialog()
        MyChild.Dispose()
        Show_Data()
    End Sub

    Private Sub miSeqNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqDoc.Click
        ' The sort handlers assign mSeq 2 here, 1 for date and 3 in the last handler. Each one
        ' sets mPointer back to 0 before Show_Data runs.
        Dranovik1.mSeq = 2
        Dranovik1.mPointer = 0
        Show_Data()
    End Sub

    Private Sub miSeqDatF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqDate.Click
        Dranovik1.mSeq = 1
        Dranovik1.mPointer = 0
        Show_Data()
    End Sub

    Private Sub miSeqCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqFor.Click
        Dranovik1.mSeq = 3
        Dranovik1.mPointer = 0
        Show_Data()
    End Sub

    Private Sub miFiltLiq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Changing the filter also resets mPointer to 0, the same as changing the sort order.
        Dranovik1.mCPFiltro = "Liq"
        Dranovik1.mPointer = 0
        Show_Data()
    End Sub

    Private Sub miFiltAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dranovik1.mCPFiltro = "All"
        Dranovik1.mPointer = 0
        Show_Data()
    End Sub

    Private Sub miSoPorPagar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSoPorPagar.Click

        ' "Sim", "Não" and "Todas" are the only values these three handlers assign to mSoPorPagar.
        ' Each handler also resets mPointer to 0.
        mSoPorPagar = "Sim"
        Dranovik1.mPointer = 0
        Show_Data()

    End Sub

    Private Sub miSoAsPagas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSoAsPagas.Click

        mSoPorPagar = "Não"
        Dranovik1.mPointer = 0
        Show_Data()
    End Sub

    Private Sub miMostraTodas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMostraTodas.Click
        mSoPorPagar = "Todas"
        Dranovik1.mPointer = 0
        Show_Data()
    End Sub

    Private Sub miRegPag_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles miRegPag.Click

        ' Show_Data runs only after the payment dialog has been closed and disposed.
        Dim MyChild As New PCF710_Registo_de_Pagamento
        MyChild.ShowDialog()
        MyChild.Dispose()
        Show_Data()
    End Sub


End Class
