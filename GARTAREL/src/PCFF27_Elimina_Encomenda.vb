''' <summary>
''' Shows one order's header and its item lines, and deletes them on confirmation. Load reads the
''' header at the record Dranovik1.mPointer1 and stores its number in Dranovik1.mNumber. It then
''' lists the item lines by seeking that number in the PCFEIT5 order and reading while I_NUMBER
''' still matches. OK reuses the same number and pointer, so it depends on Load having run first.
''' Items are deleted before the header.
''' </summary>
Public Class PCFF27_Elimina_Encomenda

	Dim dataTable2 As DataTable = New DataTable("Items")

	Private Sub PCFF27_Elimina_Encomenda_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
		dataTable2.Columns.Add("Produto")
		dataTable2.Columns.Add("Nome")
		dataTable2.Columns.Add("Quant")
		dataTable2.Columns.Add("Valor")

		DranovikX.XUSE(Dranovik1.fPCFENC, "SHARE")
		Apollo.ApolloAPI.sx_Go(CInt(Dranovik1.mPointer1))
		sEncNum.Text = Apollo.ApolloAPI.sx_GetString("E_NUMBER")
		Dranovik1.mNumber = Apollo.ApolloAPI.sx_GetString("E_NUMBER")
		sForn.Text = Apollo.ApolloAPI.sx_GetString("E_SUPPLIER")
		sForNm.Text = Apollo.ApolloAPI.sx_GetString("E_NAME")
		sDate.Text = Dranovik4.xx_GetDateString("E_DATE")
		' Net value is the total minus IVA, e.g. E_TOTAL 123 and E_IVA 23 show 100.
		sVal.Text = Apollo.ApolloAPI.sx_GetDouble("E_TOTAL") - Apollo.ApolloAPI.sx_GetDouble("E_IVA")
		sIva.Text = Apollo.ApolloAPI.sx_GetDouble("E_IVA")
		sTot.Text = Apollo.ApolloAPI.sx_GetDouble("E_TOTAL")
		Apollo.ApolloAPI.sx_Close()

		dataTable2.Clear()
		Dim Prec As Double

		DranovikX.XUSE(Dranovik1.fPCFEIT, "SHARE")
		Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFEIT5"))
		Apollo.ApolloAPI.sx_SetDeleted(-1)
		Apollo.ApolloAPI.sx_Seek(Dranovik1.mNumber)

		Do While Apollo.ApolloAPI.sx_Eof() = 0 And Apollo.ApolloAPI.sx_GetString("I_NUMBER") = Dranovik1.mNumber
			Dim rIt As DataRow = dataTable2.NewRow()
			Dranovik1.mQuant = Apollo.ApolloAPI.sx_GetDouble("I_QUANT")
			Dranovik1.mUnit = Apollo.ApolloAPI.sx_GetDouble("I_UNIT")
			' The line value is quantity times unit price, e.g. 3 × 2.50 = 7.50, shown with two
			' decimals.
			Prec = Dranovik1.mQuant * Dranovik1.mUnit
			rIt("Produto") = Apollo.ApolloAPI.sx_GetString("I_PRODUCT")
			rIt("Nome") = Apollo.ApolloAPI.sx_GetString("I_DESC_1")
			rIt("Quant") = Format(Apollo.ApolloAPI.sx_GetDouble("I_QUANT"), "###,###,###")
			rIt("Valor") = Format(Prec, "###,###,##0.00")
			dataTable2.Rows.Add(rIt)
			Apollo.ApolloAPI.sx_Skip(1)
		Loop
		Apollo.ApolloAPI.sx_Close()
		Grid2.DataSource = dataTable2
	End Sub

	Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
		' Closes the form without touching either table.
		Me.Dispose()
	End Sub

	Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

		DranovikX.XUSE(Dranovik1.fPCFEIT, "EXCLUSIVE")
		Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFEIT5"))
		Apollo.ApolloAPI.sx_Seek(Dranovik1.mNumber)
		Do While Apollo.ApolloAPI.sx_Eof() = 0 And Apollo.ApolloAPI.sx_GetString("I_NUMBER") = Dranovik1.mNumber
			Apollo.ApolloAPI.sx_Delete()
			' Seeks again instead of skipping after each delete, so every pass restarts at the
			' first matching item; the loop ends once the seek reaches EOF or a different number.
			Apollo.ApolloAPI.sx_Seek(Dranovik1.mNumber)
		Loop
		Apollo.ApolloAPI.sx_Close()

		DranovikX.XUSE(Dranovik1.fPCFENC, "RW")
		' Deletes the header by the record pointer used in Load, only after its items are gone.
		Apollo.ApolloAPI.sx_Go(CInt(Dranovik1.mPointer1))
		Apollo.ApolloAPI.sx_Delete()
		Apollo.ApolloAPI.sx_Close()

		MsgBox("Encomenda eliminada!", MsgBoxStyle.Information, Dranovik1.mSystemName)
		Me.Dispose()
	End Sub
End Class
