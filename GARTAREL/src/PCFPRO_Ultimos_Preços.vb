' Shows the most recent prices recorded for one product, optionally filtered by a single client
' and by four document-type check boxes. On load the form defines the columns of DT4, fills the
' client list, reads the product at record number mPointerP2 and runs a first query.
' xCarregaPreços calls xLoadUltimosPreços, which must leave its rows in the temp table F0000PRC,
' and then copies those rows into DT4 for the grid. The client combo and the sTodos box keep each
' other in step, so that exactly one of "all clients" or "one client" is in effect.
Imports GARTAREL.Dranovik1
Imports GARTAREL.Dranovik3
Imports GARTAREL.Dranovik4
Imports GARTAREL.DranovikX
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Apollo.ApolloAPI

Public Class PCFPRO_Ultimos_Preços

	''' <summary>
	''' Holds the rows shown in Grid4; it is reused and cleared on every reload rather than
	''' recreated.
	''' </summary>
	Dim DT4 As DataTable = New DataTable("Preços")
	Dim mSelectedProduct As String = ""
	Dim mSelectedProductName As String = ""
	''' <summary>
	''' Set from P_CABO; "S" makes every loaded price get multiplied by 1000.
	''' </summary>
	Dim mCaboIndic As String

	Private Sub PCFPRO_Ultimos_Preços_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

		Dim mCol As DataColumn

		mCol = New DataColumn("Código", GetType(String))
		mCol.MaxLength = 60
		DT4.Columns.Add(mCol)

		mCol = New DataColumn("Nome", GetType(String))
		mCol.MaxLength = 210
		DT4.Columns.Add(mCol)

		mCol = New DataColumn("Docum", GetType(String))
		mCol.MaxLength = 110
		DT4.Columns.Add(mCol)

		mCol = New DataColumn("Data", GetType(Date))
		DT4.Columns.Add(mCol)

		mCol = New DataColumn("Preço", GetType(Double))
		DT4.Columns.Add(mCol)

		' --------------------------------------------
		' . PARA O CONTRIBUINTE ABAIXO, default sem GR
		' . Fevereiro 2009 AUTOMATICAMENTE EXCLUI AS DE GR 
		' --------------------------------------------
		If Trim(mContrib) = "502884347" Then
			sGr.Checked = False
		Else
			sGr.Checked = True
		End If

		sEnc.Checked = True
		sOrc.Checked = True
		sTodos.Checked = True
		sCli2.Items.Clear()

		' Each list entry is the client code followed directly by the name, which is why the query
		' later takes the first 8 characters of the combo text as the client code.
		XUSE(fNORVALIA, "SHARE")
		Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA1"))
		Apollo.ApolloAPI.sx_GoTop()
		Do While Apollo.ApolloAPI.sx_Eof() = 0
			sCli2.Items.Add(Apollo.ApolloAPI.sx_GetString("C_CLIENT") & Apollo.ApolloAPI.sx_GetString("C_NAME"))
			Apollo.ApolloAPI.sx_Skip(1)
		Loop
		Apollo.ApolloAPI.sx_Close()
		sCli2.MaxDropDownItems = 40

		XUSE(fPCFPRO, "SHARE")
		Apollo.ApolloAPI.sx_Go(CInt(mPointerP2))
		mSelectedProduct = Apollo.ApolloAPI.sx_GetString("P_PRODUCT")
		mSelectedProductName = Apollo.ApolloAPI.sx_GetString("P_NAME")
		mCaboIndic = Apollo.ApolloAPI.sx_GetString("P_CABO")
		Apollo.ApolloAPI.sx_Close()

		NicePanel5.HeaderText = Trim(mSelectedProduct) & " - " & Trim(mSelectedProductName)
		If mSmallScreen Then
			Me.WindowState = FormWindowState.Maximized
		End If

		xCarregaPreços()

	End Sub

	Private Sub btnUltPreços_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUltPreços.Click
		xCarregaPreços()
	End Sub

	Function xCarregaPreços()

		Dim myRow As DataRow
		Dim myRow2 As Object
		Dim lastRow As Object

		' A result of zero or less takes the Else branch and shows an empty grid.
		If xLoadUltimosPreços(sGr.Checked, sEnc.Checked, sOrc.Checked, sTodos.Checked, Mid(sCli2.Text, 1, 8), "", mSelectedProduct) > 0 Then

			' Clearing first stops repeated clicks from piling up duplicate rows.
			DT4.Clear()
			mTmp = Apollo.ApolloAPI.sx_Use(CStr(mTempFolder & "F0000PRC"), "Temp", OPEN_EXCLUSIVE, SDEFOX)

			' Preencher Tabela de Temp...
			Apollo.ApolloAPI.sx_GoTop()
			Do While Apollo.ApolloAPI.sx_Eof() = 0
				myRow = DT4.NewRow
				myRow.Item("Código") = Apollo.ApolloAPI.sx_GetString("CODIGO")
				myRow.Item("Nome") = Apollo.ApolloAPI.sx_GetString("NOME")
				myRow.Item("Data") = xx_GetDateString("DATA")
				myRow.Item("Docum") = Apollo.ApolloAPI.sx_GetString("DOCUM")

				'Charutos = Preço vem em Maços
				If mCaboIndic = "S" Then
					myRow.Item("Preço") = Apollo.ApolloAPI.sx_GetDouble("PREÇO") * 1000
				Else
					myRow.Item("Preço") = Apollo.ApolloAPI.sx_GetDouble("PREÇO")
				End If
				DT4.Rows.Add(myRow)
				Apollo.ApolloAPI.sx_Skip(1)
			Loop
			Apollo.ApolloAPI.sx_Close()

			' Bind GRID to DATATABLE
			Grid4.DataSource = DT4
			' Column 3 is Data, given the order in which the columns were added on load.
			Grid4.DisplayLayout.Bands(0).Columns(3).SortIndicator = SortIndicator.Ascending
			' With more rows than that, it activates and scrolls to the 16th row from the end; for
			' 30 rows that is index 14, so the newest 16 prices are in view.
			If Grid4.Rows.Count > 20 Then
				lastRow = Grid4.Rows.Count - 16
				myRow2 = Grid4.Rows(Grid4.Rows.Count - 16)
				Grid4.ActiveRowScrollRegion.ScrollRowIntoView(myRow2)
				Grid4.ActiveColScrollRegion.ScrollRowIntoView(myRow2, Grid4.ActiveRowScrollRegion)
				Grid4.ActiveRowScrollRegion.ScrollPosition = Grid4.Rows.Count - 16
				Me.Grid4.Select()
				Grid4.ActiveRow = Grid4.Rows(lastRow)
				Grid4.Rows(lastRow).Selected = True
				Grid4.Rows(lastRow).Activate()
			End If
			Grid4.Focus()
		Else
			DT4.Clear()
			Grid4.DataSource = DT4
			Grid4.Refresh()
		End If

	End Function

	Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
		Me.Dispose()
	End Sub

	Private Sub sCli2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sCli2.ValueChanged
		If Len(Trim(sCli2.Text)) > 0 Then
			sTodos.Checked = False
		Else
			sTodos.Checked = True
		End If
	End Sub

	Private Sub sTodos_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sTodos.CheckedChanged
		If sTodos.Checked Then
			' Eight blanks trim to empty, so ValueChanged keeps sTodos checked, and Mid then
			' passes a blank client code.
			sCli2.Text = Space(8)
			sCli2.Refresh()
			sCli2.Enabled = False
		Else
			sCli2.Enabled = True
			' Empties the grid so rows loaded for all clients are not shown as if they belonged to
			' one client until the next reload.
			DT4.Clear()
			Grid4.DataSource = DT4
			Grid4.Refresh()
		End If
	End Sub

End Class
