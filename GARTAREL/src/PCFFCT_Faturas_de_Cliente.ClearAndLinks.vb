' Blanks the customer-invoice form's fields, reloads the document list when a status filter
' changes, hands off to other screens and sizes the document grid. Each navigation button opens
' its screen modally and then disposes this form, so the user does not come back here. The grid
' layout handler refers to every setting by column name, so whatever fills UltraGrid1 must supply
' columns with those names.
Imports System.Data.OleDb

Partial Public Class PCFFCT_Faturas_de_Cliente
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets every header, terms, classification and totals field to empty so the form can take
    ''' another document, and hides sStocks; the function sets no return value.
    ''' </summary>
    Public Function xClearData()
        sDocName.Text = ""
        sNumber.Text = ""
        sInvDt.Value = ""
        sPrazo.Text = ""
        sVencDt.Value = ""
        sRecvdDt.Value = ""
        sRef.Text = ""
        sDesct.Text = ""
        sDesctX.Text = ""
        sPortes.Text = ""
        sPortesX.Text = ""
        sPortesIva.Text = ""
        sMoeda.Text = ""
        sCambio.Text = ""
        sRecibos.Text = ""
        sRemarks.Text = ""
        sMethod.Text = ""
        sVend.Text = ""
        sRate.Text = ""
        sClass.Text = ""
        sDept.Text = ""
        sRegion.Text = ""
        sCond.Text = ""
        sPrint.Text = ""

        ' Totals and balance fields are cleared as well, so no figures from the previous document
        ' remain on screen.
        sSemIVA.Text = ""
        sIVAAmt.Text = ""
        sComIva.Text = ""
        sProforma.Text = ""
        sRecvd.Text = ""
        sSaldo.Text = ""
        sStatus.Text = ""

        ' sStocks is hidden rather than cleared, so it stays off until other code makes it visible
        ' again.
        sStocks.Visible = False
    End Function


    ''' <summary>
    ''' One handler serves all three status controls, so a change on any of them rebuilds the list
    ''' through xShowDocs with the current selection.
    ''' </summary>
    Private Sub sStatusA_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sStatusC.CheckedChanged, sStatusB.CheckedChanged, sStatusA.CheckedChanged
        xShowDocs()
    End Sub

    Private Sub btnFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFicha.Click
        ' Disabled first so a second click cannot open another screen before this form is
        ' disposed.
        btnFicha.Enabled = False
        ' This form is disposed when the next screen closes, so closing that screen does not lead
        ' back here (under Mono a ShowDialog that follows a modal form's Dispose returns at once).
        Dim nFicha = New NORVALIA_Ficha
        nFicha.ShowDialog()
        Me.Dispose()
    End Sub

    Private Sub btnGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGen.Click
        ' Same hand-off as btnFicha_Click, as are btnTxn_Click and btnCRec_Click: the modal screen
        ' runs, then this form is disposed.
        btnGen.Enabled = False
        Dim nGen = New NORVALIA_Generic_Info
        nGen.ShowDialog()
        Me.Dispose()
    End Sub

    Private Sub btnTxn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTxn.Click
        btnTxn.Enabled = False
        Dim nTxn = New NORVALIA_Transacções
        nTxn.ShowDialog()
        Me.Dispose()
    End Sub

    Private Sub btnCRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCRec.Click
        btnCRec.Enabled = False
        Dim nCRec = New NORVALIA_Conta_Corrente
        nCRec.ShowDialog()
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Runs when the grid builds its layout; each key used below must match a column in band 0.
    ''' </summary>
    Private Sub UltraGrid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid1.InitializeLayout
        With UltraGrid1


            .DisplayLayout.Bands(0).Columns("Recno").Width = 70
            .DisplayLayout.Bands(0).Columns("Sit").Width = 30
            .DisplayLayout.Bands(0).Columns("Tipo").Width = 35
            .DisplayLayout.Bands(0).Columns("Numero").Width = 75
            .DisplayLayout.Bands(0).Columns("Vencimento").Width = 90
            .DisplayLayout.Bands(0).Columns("Recebido").Width = 80
            .DisplayLayout.Bands(0).Columns("Saldo").Width = 80
            .DisplayLayout.Bands(0).Columns("Moeda").Width = 50
            .DisplayLayout.Bands(0).Columns("Valor").Width = 80
            .DisplayLayout.Bands(0).Columns("Data").Width = 90
            .DisplayLayout.Bands(0).Columns("Vend").Width = 60
            .DisplayLayout.Bands(0).Columns("Stocks").Width = 40
            .DisplayLayout.Bands(0).Columns("IVA").Width = 80
            .DisplayLayout.Bands(0).Columns("Liquido").Width = 80


            ' These six columns are right-aligned so their figures line up by place.
            .DisplayLayout.Bands(0).Columns("Recebido").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .DisplayLayout.Bands(0).Columns("Saldo").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .DisplayLayout.Bands(0).Columns("Valor").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .DisplayLayout.Bands(0).Columns("Stocks").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .DisplayLayout.Bands(0).Columns("IVA").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .DisplayLayout.Bands(0).Columns("Liquido").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right


        End With
    End Sub

End Class
