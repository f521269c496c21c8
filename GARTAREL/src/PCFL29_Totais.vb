''' <summary>
''' Shows the totals of one document in labels and a chart. On load it picks a calculation routine
''' from the shared mCallFrom and mModulo values and runs it for mNumber. It then formats the shared
''' total variables into the labels and draws a two-slice cost/profit chart from mMargem. Closing
''' with the return button or Escape clears mCallFrom and disposes the form.
''' </summary>
Public Class PCFL29_Totais

    Private Sub PCFL29_Totais_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The quick-quote case is checked first and runs no calculation, so it shows whatever the
        ' shared totals already hold.
        If mCallFrom = "Orçamento Rápido" Then
            NicePanelx.HeaderText = "Orçamento Rápido" & mNumber
        ElseIf mModulo = "PCFL80" Then
            xCalcEncCli(mNumber)
            NicePanelx.HeaderText = "Encomenda " & mNumber
        ElseIf mModulo = "PCFK80" Then
            xCalcOrcCli(mNumber)
            NicePanelx.HeaderText = "Orçamento " & mNumber
        ElseIf mModulo = "PCF180" Then
            xCalcDocCli(mNumber)
            NicePanelx.HeaderText = mDocName & " " & mNumber
        Else
            ' An unknown module only warns, and the labels below still show the current shared
            ' totals.
            MsgBox("mModulo em PCFL29 inválido " & mModulo, MsgBoxStyle.Exclamation)
        End If

        TotGross.Text = Format(mTotGross, "###,###,##0.00")
        TotDesct.Text = Format(mTotDesct, "###,###,##0.00")
        TotLiq.Text = Format(mTotLiq, "###,###,##0.00")
        Iva.Text = Format(mTotIva, "###,###,##0.00")
        TotComIva.Text = Format(mTotComIva, "###,###,##0.00")
        Custo.Text = Format(mTotCusto, "###,###,##0.00")
        mMargem = Round(mMargem, 2)
        ' Profit is net minus cost, for example 1,000.00 net and 750.00 cost give 250.00.
        Lucro.Text = Format(mTotLiq - mTotCusto, "###,###,##0.00")
        Margem.Text = Format(mMargem, "###0.00") & " %"

        'Chart ================================================================================================
        ' Enable anti-aliasing
        Dim Ch As Dundas.Charting.WinControl.Chart = DirectCast(Chart1, Dundas.Charting.WinControl.Chart)

        Ch.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        Ch.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.High

        ' Specify number format
        Ch.Series("Series1").LabelFormat = "###.##"

        ' Show label
        Ch.Series("Series1").ShowLabelAsValue = True

        ' Legend
        Ch.Legends("Default").Enabled = False

        Dim values(1) As Double

        ' The two slices add up to 100, so a 25 % margin gives Custo 75 and Lucro 25.
        values(0) = 100 - mMargem
        values(1) = mMargem
        Dim X(1) As String
        X(0) = "Custo"
        X(1) = "Lucro"

        Ch.Series("Series1").Points.DataBindXY(X, values)

        ' Bind data
        Ch.DataBind()
        Ch.Refresh()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Clearing mCallFrom stops a later opening of this form from taking the quick-quote
        ' branch.
        mCallFrom = ""
        Me.Dispose()
    End Sub

    Private Sub PCFL29_Totais_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            mCallFrom = ""
            Me.Dispose()
        End If
    End Sub
End Class
