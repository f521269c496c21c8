''' <summary>
''' Closes a month in the Lasernet database by storing a cut-off date. Loading proposes the last day
''' of the previous month; the close button opens the configuration table exclusively, writes the
''' date to two fields, commits, closes the table and reports the date.
''' </summary>
Public Class PCFBLK_Fecho_do_Mes

    Private Sub PCFBLK_Fecho_do_Mes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first of the current month minus one day gives the previous month's last day, so a
        ' day in March yields the last day of February.
        sFecho.Text = CStr(DateAdd(DateInterval.Day, -1.0#, DateSerial(Today.Year, Today.Month, 1)))
        Label01.Text = "Esta opção bloqueia a base de dados do Lasernet de forma a impedir a alteração de quaisquer documentos com data anterior à data indicada"
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub btnFecha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFecha.Click
        LasernetX.XUSE(Lasernet1.fPCFCNF, "EXCLUSIVE")
        ' Both fields receive the text exactly as it stands in sFecho.
        Call Apollo.ApolloAPI.sx_PutDateString("R_MTH_CLO", sFecho.Text)
        Call Apollo.ApolloAPI.sx_PutDateString("R_FOR_CLO", sFecho.Text)
        Call Apollo.ApolloAPI.sx_Commit()
        Call Apollo.ApolloAPI.sx_Close()

        MsgBox("Base de Dados bloqueada até " & sFecho.Text)

    End Sub

End Class
