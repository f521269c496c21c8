' Shows one customer's quotation lines in a grid, with counts by status and an approval chart, and
' lets the user step from one customer to the next. Load and the Next/Prev buttons read the
' customer code and name from the fNORVALIA record at mPointerP2. They store these in zCliCode and
' zCliName, close that table, and then call xLoadOrcCli. xLoadOrcCli scans fPCFITE for that
' customer's lines, counts them by status, copies the lines that pass the selected status filter
' into dataTable2, and refreshes the grid, counters, chart and labels. The status radio buttons
' call xLoadOrcCli again, so the grid follows the filter.
Imports Apollo.ApolloAPI
Public Class NORVALIA_Orçamentos
    ''' <summary>
    ''' Created once per form. Its columns are added in Load, and each xLoadOrcCli clears and
    ''' refills it, so the grid stays bound to the same table.
    ''' </summary>
    Dim dataTable2 As New DataTable("OrcCliente")
    ''' <summary>
    ''' Seek key and loop bound for xLoadOrcCli, so it must be set before that method runs.
    ''' </summary>
    Dim zCliCode As String
    Dim zCliName As String
    ''' <summary>
    ''' Set only at the end of Load. rbT_CheckedChanged checks it so that a checked-state change
    ''' raised before the customer has been read does not start a scan.
    ''' </summary>
    Dim mLoaded As Boolean = False

    Private Sub NORVALIA_Orçamentos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dataTable2.Columns.Add("Orçamento")
        dataTable2.Columns.Add("Produto")
        dataTable2.Columns.Add("Nome")
        dataTable2.Columns.Add("Data")
        dataTable2.Columns.Add("Sit")
        dataTable2.Columns.Add("Quantidade")
        dataTable2.Columns.Add("Preço")
        dataTable2.Columns.Add("Custo")
        dataTable2.Columns.Add("Origem")
        dataTable2.Columns.Add("Desconto")
        ' The customer comes from the record pointer mPointerP2. The table is closed again before
        ' xLoadOrcCli opens fPCFITE.
        xUse(fNORVALIA, "SHARE")
        sx_Go(mPointerP2)
        zCliCode = sx_GetString("C_CLIENT")
        zCliName = sx_GetString("C_NAME")
        sx_Close()
        If mSmallScreen Then Me.WindowState = FormWindowState.Maximized
        xLoadOrcCli()
        mLoaded = True
    End Sub

    Private Sub btnFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Dispose()
        Dim zFrmx1 As New NORVALIA_Ficha
        zFrmx1.ShowDialog()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        xUse(fNORVALIA, "SHARE")
        ' Uses the index order that matches mSeqP, so Next follows that order. For any other mSeqP
        ' value the table's current order is kept.
        Select Case mSeqP
            Case 1 : sx_SetOrder(sx_TagArea("NORVALIA1"))
            Case 2 : sx_SetOrder(sx_TagArea("NORVALIA2"))
        End Select
        sx_Go(mPointerP2)
        sx_Skip(1)
        ' At end of file the pointer and the shown customer are left unchanged.
        If sx_Eof() Then
            sx_Close()
            MsgBox(xLang("Fim do Ficheiro", "End of File", "Fin del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If
        zCliCode = sx_GetString("C_CLIENT")
        zCliName = sx_GetString("C_NAME")
        ' Stores the new position so the next Prev or Next starts from this customer.
        mPointerP2 = sx_RecNo()
        sx_Close()
        xLoadOrcCli()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        xUse(fNORVALIA, "SHARE")
        Select Case mSeqP
            Case 1 : sx_SetOrder(sx_TagArea("NORVALIA1"))
            Case 2 : sx_SetOrder(sx_TagArea("NORVALIA2"))
        End Select
        sx_Go(mPointerP2)
        sx_Skip(-1)
        ' Mirrors Next. At the beginning of file nothing changes and only the message is shown.
        If sx_Bof() Then
            sx_Close()
            MsgBox(xLang("Inicio do Ficheiro", "Beginning of File", "Inicio del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If
        zCliCode = sx_GetString("C_CLIENT")
        zCliName = sx_GetString("C_NAME")
        mPointerP2 = sx_RecNo()
        sx_Close()
        xLoadOrcCli()
    End Sub

    Function xLoadOrcCli()
        Dim xShow As String
        Dim xPercent As Double
        Dim xTotOrcAb As Double = 0
        Dim xTotOrcEn As Double = 0
        Dim xTotOrcAc As Double = 0
        Dim xTotOrcPa As Double = 0
        Dim xTotOrcRc As Double = 0
        ' Clearing first stops rows from the previous customer or filter from being kept.
        dataTable2.Clear()
        xUse(fPCFITE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFITE3"))
        sx_SetDeleted(-1)
        ' The seek on PCFITE3 lands on this customer's first line. The loop stops at end of file
        ' or as soon as I_CLIENT differs, so it relies on that order grouping lines by customer.
        sx_Seek(zCliCode)
        Do While sx_Eof() = 0 And sx_GetString("I_CLIENT") = zCliCode
            mType = sx_GetString("I_TYPE")
            xStatus = sx_GetString("I_STATUS")
            ' The counts cover all of the customer's lines whatever filter is chosen. Open (A) and
            ' sent (B) lines are counted only when the type is not "S", while C, D and X lines are
            ' counted for every type.
            If xStatus = "A" Then
                If mType <> "S" Then xTotOrcAb += 1
            ElseIf xStatus = "B" Then
                If mType <> "S" Then xTotOrcEn += 1
            ElseIf xStatus = "C" Then
                xTotOrcAc += 1
            ElseIf xStatus = "D" Then
                xTotOrcPa += 1
            ElseIf xStatus = "X" Then
                xTotOrcRc += 1
            End If
            ' xShow stays "n" unless the All button is checked or the line's status matches the
            ' checked status button.
            xShow = "n"
            If rbT.Checked Then
                xShow = "s"
            ElseIf rbAbertos.Checked Then
                If xStatus = "A" Then xShow = "s"
            ElseIf rbEnviados.Checked Then
                If xStatus = "B" Then xShow = "s"
            ElseIf rbAceites.Checked Then
                If xStatus = "C" Then xShow = "s"
            ElseIf rbParciais.Checked Then
                If xStatus = "D" Then xShow = "s"
            ElseIf rbRecusados.Checked Then
                If xStatus = "X" Then xShow = "s"
            End If
            If xShow = "s" Then
                Dim j0, j1, j2, j3 As Double
                j0 = sx_GetDouble("I_DESCT")
                j1 = sx_GetDouble("I_DESCT2")
                j2 = sx_GetDouble("I_DESCT3")
                j3 = sx_GetDouble("I_DESCT4")
                Dim j9 As String = ""
                ' Discounts are joined with "+", e.g. 10, 0, 5, 0 gives "10.0+5.0"; 0, 5 gives "5.0".
                If j0 <> 0 Then j9 = Trim(Format(j0, "#0.0"))
                If j1 <> 0 Then j9 = j9 + "+" + Trim(Format(j1, "#0.0"))
                If j2 <> 0 Then j9 = j9 + "+" + Trim(Format(j2, "#0.0"))
                If j3 <> 0 Then j9 = j9 + "+" + Trim(Format(j3, "#0.0"))
                If Mid(j9, 1, 1) = "+" Then j9 = Mid(j9, 2)
                Dim dataRow2 = dataTable2.NewRow()
                dataRow2.Item("Orçamento") = sx_GetString("I_ORCAM")
                dataRow2.Item("Produto") = sx_GetString("I_PRODUCT")
                dataRow2.Item("Nome") = sx_GetString("I_DESC_1")
                dataRow2.Item("Data") = xx_GetDateString("I_DATE")
                dataRow2.Item("Sit") = xStatus
                ' With this pattern a zero quantity appears as an empty cell rather than "0".
                dataRow2.Item("Quantidade") = Format(sx_GetDouble("I_QUANT"), "###,###,###")
                dataRow2.Item("Preço") = Format(sx_GetDouble("I_UNIT"), "###,###,##0.00")
                dataRow2.Item("Custo") = Format(sx_GetDouble("I_CUSTO"), "###,###,##0.00")
                dataRow2.Item("Origem") = sx_GetString("I_OBS")
                dataRow2.Item("Desconto") = j9
                dataTable2.Rows.Add(dataRow2)
            End If
            sx_Skip(1)
        Loop
        ' Closes every open table, not only fPCFITE.
        sx_CloseAll()
        GridEncCli.DataSource = dataTable2
        NicePanel1.HeaderText = Trim(zCliCode) + " - " + Trim(zCliName)
        sAbertos.Text = Format(xTotOrcAb, "###,##0")
        ' Sent counts every line past the open state (B, C, D and X), and accepted counts C plus
        ' D.
        sEnviados.Text = Format(xTotOrcEn + xTotOrcAc + xTotOrcPa + xTotOrcRc, "###,##0")
        sAceites.Text = Format(xTotOrcAc + xTotOrcPa, "###,##0")
        If xTotOrcEn + xTotOrcAc + xTotOrcPa + xTotOrcRc = 0 Then
            xPercent = 0
        Else
            ' For example, B=2, C=1, D=1 and X=0 give 2*100/4 = 50.0.
            xPercent = Round((xTotOrcAc + xTotOrcPa) * 100 / (xTotOrcEn + xTotOrcAc + xTotOrcPa + xTotOrcRc), 1)
        End If
        ' With no sent lines Label7 is shown. With sent lines but none accepted, Label4 is shown.
        ' At 100 percent Label5 is shown. Otherwise the pie chart is shown, so it appears only
        ' when both slices are non-zero.
        If xTotOrcEn + xTotOrcAc + xTotOrcPa + xTotOrcRc = 0 Then
            Chart1.Visible = False
            Label4.Visible = False
            Label5.Visible = False
            Label7.Visible = True
        ElseIf xTotOrcEn + xTotOrcAc + xTotOrcPa + xTotOrcRc > 0 And xPercent = 0 Then
            Chart1.Visible = False
            Label4.Visible = True
            Label5.Visible = False
            Label7.Visible = False
        ElseIf xPercent = 100 Then
            Chart1.Visible = False
            Label4.Visible = False
            Label5.Visible = True
            Label7.Visible = False
        Else
            Label4.Visible = False
            Label5.Visible = False
            Label7.Visible = False
            Chart1.Visible = True
            ' The slices are the non-accepted share and the accepted share, e.g. 50 and 50 in the
            ' example above. xLegenda labels them in the same order.
            Dim xValues() As Double = {(100 - xPercent), xPercent}
            Chart1.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
            Chart1.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.Normal
            Chart1.Series("Series1").LabelFormat = "###.#0"
            Chart1.Series("Series1").ShowLabelAsValue = True
            Chart1.Legends("Default").Enabled = False
            Dim xLegenda() As String = {"Enviados", "Aprovados"}
            Chart1.Series("Series1").Points.DataBindXY(xLegenda, xValues)
            Chart1.DataBind()
            Chart1.Refresh()
        End If
        ' Always written, including 0% when nothing has been sent.
        Label6.Text = Round(xPercent, 1) & "%"
    End Function

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Nothing is written back. mPointerP2 keeps the position last reached with Next or Prev.
        Me.Dispose()
    End Sub

    Private Sub rbT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbT.CheckedChanged
        If mLoaded Then xLoadOrcCli()
    End Sub

    Private Sub rbAbertos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAbertos.CheckedChanged
        ' Switching buttons raises CheckedChanged on both the old and the new button, so each
        ' switch rebuilds the list twice.
        xLoadOrcCli()
    End Sub

    Private Sub rbEnviados_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbEnviados.CheckedChanged
        xLoadOrcCli()
    End Sub

    Private Sub rbAceites_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAceites.CheckedChanged
        xLoadOrcCli()
    End Sub

    Private Sub rbRecusados_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbRecusados.CheckedChanged
        xLoadOrcCli()
    End Sub

    Private Sub rbParciais_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbParciais.CheckedChanged
        xLoadOrcCli()
    End Sub
End Class
