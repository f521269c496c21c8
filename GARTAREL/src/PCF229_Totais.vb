' Loads a totals screen that calls xCalcDocForn for document mNumber, then shows the totals held
' in outside variables, adding currency, exchange-rate and euro fields only when mMoeda is not
' "EUR".
Imports Infragistics.Win.UltraWinGrid

Public Class PCF229_Totais

    Private Sub PCF229_Totais_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        xCalcDocForn(mNumber)

        If mMoeda = "EUR" Then
            sMoeda.Text = "Moeda: Eur"
            sCambio.Visible = False
            sEuros.Visible = False
            Label1.Visible = False
            Label2.Visible = False
        Else
            sMoeda.Text = "Moeda:" & mMoeda
            ' The euro value is the VAT-inclusive total divided by the rate, e.g. 1,230.00 at rate
            ' 1.23000 shows 1,000.00.
            sEuros.Text = Format((mTotComIva / mCambio), "###,###,##0.00")
            sCambio.Text = Format(mCambio, "#,##0.00000")
        End If

        NicePanelx.HeaderText = mDocName & " " & mNumber
        TotGross.Text = Format(mTotGross, "###,###,##0.00")
        TotDesct.Text = Format(mTotDesct, "###,###,##0.00")
        TotLiq.Text = Format(mTotLiq, "###,###,##0.00")
        Iva.Text = Format(mTotIva, "###,###,##0.00")
        TotComIva.Text = Format(mTotComIva, "###,###,##0.00")


    End Sub


    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Return clears mCallFrom before closing, while Escape closes without clearing it.
        mCallFrom = ""
        Me.Dispose()
    End Sub

    Private Sub PCF229_Totais_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub

End Class
