' Shows a summary of money totals in labels and a two-slice chart split by the margin percentage.
' On load it calls Lasernet1.xCalcOrcCli with mNumber, then reads the module-level totals, so the
' formatting runs only after that call returns. Both the return button and Escape close the form.
Imports Dundas.Charting.wincontrol

Public Class PCFK27_Totais

    Private Sub PCFK27_Totais_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' This must run before the totals below are read.
        Lasernet1.xCalcOrcCli(mNumber)

        TotGross.Text = Format(mTotGross, "###,###,##0.00")
        TotDesct.Text = Format(mTotDesct, "###,###,##0.00")
        TotLiq.Text = Format(mTotLiq, "###,###,##0.00")
        Iva.Text = Format(mTotIva, "###,###,##0.00")
        TotcomIva.Text = Format(mTotComIva, "###,###,##0.00")
        Custo.Text = Format(mTotCusto, "###,###,##0.00")

        ' Rounding first keeps the Margem label and the chart slices on the same value.
        mMargem = Round(mMargem, 2)
        Lucro.Text = Format(mTotLucro, "###,###,##0.00")
        Margem.Text = Format(mMargem, "###0.00") & " %"

        Dim data1(1) As Double
        ' With mMargem 23.46, the slices are 76.54 for Custo and 23.46 for Lucro.
        data1(0) = 100 - mMargem : data1(1) = mMargem
        Dim Catgo(1) As String : Catgo(0) = "Custo" : Catgo(1) = "Lucro" 

        Chart1.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        Chart1.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.High
        Chart1.Series("Series1").LabelFormat = "###.##"
        Chart1.Series("Series1").ShowLabelAsValue = True

        Chart1.Legends("Default").Enabled = False

        Chart1.Series("Series1").Points.DataBindXY(Catgo, data1)
        Chart1.DataBind()
        Chart1.Refresh()

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub PCFK27_Totais_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape does the same as the return button.
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub

End Class
