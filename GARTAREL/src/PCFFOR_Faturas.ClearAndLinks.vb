' Partial form code that blanks the detail fields, reruns xShowDocs when any of three status
' controls changes, and sets column widths and alignment in UltraGrid1's first band. Three buttons
' each disable themselves, hide this form and open another form modally.
Imports Infragistics.Win.UltraWinGrid
Partial Public Class PCFFOR_Faturas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears every detail text box, sets the Value of three controls to an empty string and hides
    ''' sStocks. No value is returned, so callers get Nothing.
    ''' </summary>
    Public Function xClearData()
        sDocName.Text = "" : sNumber.Text = "" : sInvDt.Value = "" : sPrazo.Text = ""
        sVencDt.Value = "" : sRecvdDt.Value = "" : sRef.Text = "" : sDesct.Text = ""
        sDesctX.Text = "" : sPortes.Text = "" : sPortesX.Text = "" : sPortesIva.Text = ""
        sMoeda.Text = "" : sCambio.Text = "" : sRecibos.Text = "" : sRemarks.Text = ""
        sMethod.Text = "" : sVend.Text = "" : sRate.Text = "" : sClass.Text = ""
        sDept.Text = "" : sRegion.Text = "" : sCond.Text = "" : sPrint.Text = ""
        sSemIVA.Text = "" : sIVAAmt.Text = "" : sComIva.Text = "" : sProforma.Text = ""
        sRecvd.Text = "" : sSaldo.Text = "" : sStatus.Text = "" : sStocks.Visible = False
    End Function

    ''' <summary>
    ''' One handler serves all three status controls, so checking or unchecking any of them reruns
    ''' xShowDocs.
    ''' </summary>
    Private Sub sStatusA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        sStatusC.CheckedChanged, sStatusB.CheckedChanged, sStatusA.CheckedChanged
        Call xShowDocs()
    End Sub

    Private Sub btnFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFicha.Click
        ' Disabling the button and hiding the form come before ShowDialog, which blocks until the
        ' new form closes. This handler does not re-enable the button or show this form again
        ' afterwards.
        btnFicha.Enabled = False
        Me.Hide()
        Dim MF As New PCFFOR_Ficha_Fornecedor
        MF.ShowDialog()
    End Sub

    Private Sub btnTxn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTxn.Click
        btnTxn.Enabled = False
        Me.Hide()
        Dim MF As New PCFFOR_Transacções
        MF.ShowDialog()
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to btnCRec.Click and follows the same disable, hide
    ''' and modal-show order.
    ''' </summary>
    Private Sub btnCReF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCRec.Click
        btnCRec.Enabled = False
        Me.Hide()
        Dim MF As New PCFFOR_Conta_Corrente
        MF.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs when the grid lays out its data. Each key passed to Columns must exist in band 0,
    ''' because widths and alignment are looked up by column name.
    ''' </summary>
    Private Sub UltraGrid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid1.InitializeLayout

        UltraGrid1.DisplayLayout.Bands(0).Columns("Recno").Width = 70
        UltraGrid1.DisplayLayout.Bands(0).Columns("Sit").Width = 30
        UltraGrid1.DisplayLayout.Bands(0).Columns("Tipo").Width = 35
        UltraGrid1.DisplayLayout.Bands(0).Columns("Numero").Width = 75
        UltraGrid1.DisplayLayout.Bands(0).Columns("Vencimento").Width = 90
        UltraGrid1.DisplayLayout.Bands(0).Columns("Recebido").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Saldo").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Moeda").Width = 50
        UltraGrid1.DisplayLayout.Bands(0).Columns("Valor").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Data").Width = 90
        UltraGrid1.DisplayLayout.Bands(0).Columns("Vend").Width = 60
        UltraGrid1.DisplayLayout.Bands(0).Columns("Stocks").Width = 40
        UltraGrid1.DisplayLayout.Bands(0).Columns("IVA").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Liquido").Width = 80

        ' Only these six columns are right-aligned. The others keep the grid's default alignment.
        UltraGrid1.DisplayLayout.Bands(0).Columns("Recebido").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Saldo").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Valor").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Stocks").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("IVA").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Liquido").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

    End Sub

End Class
