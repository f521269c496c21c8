' Handles the commands a user gives on the product list grid. Toolbar clicks, single-letter keys,
' Enter, double-click and the view menu item either open a dialog at once or arm the grid by
' storing a function name in mFunction and setting mGridActive. An armed grid shows a green focus
' cell. Enter or double-click then calls xDecideWhatToDo, which reads the selected row's record
' number into mPointerP2 and runs the dialog, report or clipboard action that matches mFunction.
' Search keys set mFindInd, open the search dialog and then reload the grid with Show_Data.
Imports Infragistics.Win.UltraWinGrid
Imports Microsoft.Win32
Imports Apollo.ApolloAPI

Partial Public Class PCFPRO_Lista
	Inherits System.Windows.Forms.Form

	Private Sub Toolbar1_ToolClick(
  ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs)

		' "Retorna" clears both filter values and disposes the form. Any key not matched in this
		' chain goes to xToolBar1Click along with the toolbar, the context menu and the form.
		If e.Tool.Key = "Retorna" Then
			Filtro = ""
			mFilterPro = ""
			Me.Dispose()

		ElseIf e.Tool.Key = "GenericProd" Then
			' This is the arming pattern used throughout: focus highlight, a solid focus rectangle
			' and a green focus colour, then mFunction and mGridActive. Nothing runs until Enter
			' or a double-click.
			Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
			Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
			Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
			mFunction = "Generic"
			mGridActive = True

		ElseIf e.Tool.Key = "Pg Up" Then
			Page_Up()
		ElseIf e.Tool.Key = "Pg Dn" Then
			Page_Down()
		Else
			xToolBar1Click(Toolbar1, e.Tool.Key, ContextMenuStrip1, Me)
		End If

	End Sub

	Private Sub Grid2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid2.KeyPress

		' Comparing the character code with Keys.Escape and Keys.Enter works because those enum
		' values (27 and 13) equal the character codes of Esc and Enter.
		Dim KeyAscii As Short = Asc(e.KeyChar)

		If KeyAscii = Keys.Escape Then
			' Escape works in two steps. An armed grid is disarmed and given back its idle look,
			' and only an unarmed grid closes the form.
			If mGridActive Then
				mGridActive = False
				Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
				Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
				Grid2.Styles.Focus.BackColor = Color.LightGoldenrodYellow

			Else
				Filtro = ""
				mFilterPro = ""
				Me.Dispose()
			End If

		ElseIf e.KeyChar = "/" Then
			' The menu appears at the fixed point 550,300 on the form, not at the mouse or the
			' current cell.
			ContextMenuStrip1.Show(Me, New System.Drawing.Point(550, 300))

		ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then

			' A and U open their dialogs at once, without arming the grid or reading a row.
			With New PCFPRO_Novo
				.ShowDialog()
			End With

		ElseIf e.KeyChar = "V" Or e.KeyChar = "v" Then
			Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
			Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
			Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
			mFunction = "Visualiza"
			mGridActive = True

		ElseIf e.KeyChar = "B" Or e.KeyChar = "b" Then
			Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
			Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
			Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
			mFunction = "Bobines"
			mGridActive = True

		ElseIf e.KeyChar = "T" Or e.KeyChar = "t" Then
			Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
			Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
			Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
			mFunction = "Transacções"
			mGridActive = True

		ElseIf e.KeyChar = "Q" Or e.KeyChar = "q" Then
			Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
			Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
			Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
			mFunction = "Orders"
			mGridActive = True

		ElseIf e.KeyChar = "W" Or e.KeyChar = "w" Then
			Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
			Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
			Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
			mFunction = "Warehouse"
			mGridActive = True

		ElseIf e.KeyChar = "U" Or e.KeyChar = "u" Then
			With New PCFPRO_Last
				.ShowDialog()
			End With

		ElseIf e.KeyChar = "Z" Or e.KeyChar = "z" Then
			Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
			Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
			Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
			mFunction = "Memoriza"
			mGridActive = True

		ElseIf e.KeyChar = "O" Or e.KeyChar = "o" Then
			Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
			Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
			Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
			mFunction = "Orc"
			mGridActive = True

		ElseIf e.KeyChar = "C" Or e.KeyChar = "c" Then
			' C, N, R and G differ only in the mFindInd value that is in place when xPesquisa
			' opens the search dialog.
			mFindInd = "Cod"
			xPesquisa()

		ElseIf e.KeyChar = "N" Or e.KeyChar = "n" Then
			mFindInd = "Nom"
			xPesquisa()

		ElseIf e.KeyChar = "R" Or e.KeyChar = "r" Then
			mFindInd = "Ref"
			xPesquisa()

		ElseIf e.KeyChar = "G" Or e.KeyChar = "g" Then
			mFindInd = "Gen"
			xPesquisa()

		ElseIf e.KeyChar = "D" Or e.KeyChar = "d" Then
			xDescobre()

		ElseIf e.KeyChar = "I" Or e.KeyChar = "i" Then
			Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
			Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
			Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
			mFunction = "Generic"
			mGridActive = True

		ElseIf e.KeyChar = "P" Or e.KeyChar = "p" Then
			Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
			Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
			Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
			mFunction = "Capacidades"
			mGridActive = True

		ElseIf KeyAscii = Keys.Enter Then
			' If the grid is not armed this does nothing, because xDecideWhatToDo checks
			' mGridActive first.
			xDecideWhatToDo()
		End If

	End Sub

	''' <summary>
	''' A double-click has the same effect as Enter.
	''' </summary>
	Private Sub Grid2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.DoubleClick
		xDecideWhatToDo()

	End Sub

	''' <summary>
	''' Always returns True. The shown callers ignore the result.
	''' </summary>
	Private Function xDecideWhatToDo()

		If mGridActive = True Then
			' The record number comes from the last grid column. With 17 columns (0 to 16),
			' Cols.Count - 1 = 16, the column that set_prompts captions "Recno".
			mPointerP2 = CDbl(
			 Grid2.GetData(Grid2.Row, Grid2.Cols.Count - 1))

			' Only the visual arming is undone here. mGridActive stays True, so another Enter or
			' double-click runs the same mFunction on the row selected then, until Escape disarms
			' the grid.
			Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
			Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
			Grid2.Styles.Focus.BackColor = Color.LightGoldenrodYellow
			Grid2.ShowCursor = False

			' Only "Visualiza" sets this flag, so the grid is reloaded only after the product card
			' dialog closes.
			Dim mNeedReShow = False

			If mFunction = "Visualiza" Then
				With New PCFPRO_Ficha_Produto
					.ShowDialog()
				End With
				mNeedReShow = True

			ElseIf mFunction = "Bobines" Then

				With New PCFPRO_Bobines
					.ShowDialog()
				End With

			ElseIf mFunction = "Transacções" Then
				With New PCFPRO_Transacções
					.ShowDialog()
				End With

			ElseIf mFunction = "Orders" Then
				With New PCFPRO_Encomendas
					.ShowDialog()
				End With

			ElseIf mFunction = "Orc" Then
				With New PCFPRO_Orçamentos
					.ShowDialog()
				End With


			ElseIf mFunction = "Serials" Then

				mMovRec = 0

				With New PCF123_Serial_Numbers
					.ShowDialog()
				End With


			ElseIf mFunction = "Consulta1" Then

			ElseIf mFunction = "Explode" Then
				With New PCFPRO_Explode_Implode
					.ShowDialog()
				End With

			ElseIf mFunction = "Implode" Then
				With New PCFPRO_Explode_Implode
					.ShowDialog()
				End With

			ElseIf mFunction = "Warehouse" Then
				With New PCFPRO_Armazens
					.ShowDialog()
				End With

			ElseIf mFunction = "Label" Then

				' The Bof-and-Eof test catches a file with no records. The file is closed before
				' the early return so it is not left open.
				XUSE(fPCFPRO, "SHARE")


				If sx_Bof() And sx_Eof() Then
					sx_Close()
					MsgBox(xLang("Ficheiro vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
					Return True
				End If

				' CInt turns the stored record number back into a position. The product code is
				' trimmed and the file is closed before the report starts.
				sx_Go(CInt(mPointerP2))
				Dim vProduto = Trim(sx_GetString("P_PRODUCT"))
				sx_Close()


				mReport = mPath8 & "CR_PCFLBL.rpt"
				' Single quotes are doubled inside the filter literal. Product AB'12 gives
				' {pcfpro.P_PRODUCT}='AB''12'.
				mPrtFilter = "{pcfpro.P_PRODUCT}='" & Replace(vProduto, "'", "''") & "'"
				' The sub-report, sequence and report-name fields are reset so settings from an
				' earlier print do not carry into this label report.
				mSubRep = "" : mChangeSeq = False : mRepName = ""

				' The wait cursor shows while the report dialog is open and is put back after the
				' dialog is disposed.
				Me.Cursor = Cursors.WaitCursor
				With New CRPrint
					.ShowDialog()
					.Dispose()
				End With
				Me.Cursor = Cursors.Default

			ElseIf mFunction = "Memoriza" Then

				' P_PRODUCT is copied without trimming, so any padding stored in the field also
				' reaches the clipboard.
				XUSE(fPCFPRO, "RW")

				sx_Go(CInt(mPointerP2))
				Dim vTxt As String = sx_GetString("P_PRODUCT")

				sx_Close()

				Clipboard.SetDataObject(vTxt)
				mMsg = xLang("Código de Produto copiado para o Clibboard", "Product Code copied to clipboard", "Codigo de Producto copiado para el clipboard", "???")
				MsgBox(mMsg, MsgBoxStyle.Information)

			ElseIf mFunction = "PMC" Then
				MsgBox("Recalculo do PMC ainda não está implementado", MsgBoxStyle.Information)

			ElseIf mFunction = "Docs" Then

				mCallFrom = "P"
				With New PCFSYS_List_Documents
					.ShowDialog()
				End With

			ElseIf mFunction = "Ultimos" Then

				With New PCFPRO_Ultimos_Preços
					.ShowDialog()
				End With

			ElseIf mFunction = "Capacidades" Then
				With New PCFPRO_Capacidades
					.ShowDialog()
				End With

			ElseIf mFunction = "Generic" Then

				' Which generic info form opens depends only on whether the trimmed mContrib
				' equals this fixed value.
				If Trim(mContrib) = "502884347" Then

					With New PCFPRO_Generic_Info_Mig
						.ShowDialog()
					End With
				Else
					With New PCFPRO_Generic_Info
						.ShowDialog()
					End With

				End If
			Else

				' An unmatched name shows the raw mFunction text followed by the "not defined"
				' phrase in the current language. "Consulta1" matches an empty branch, so it does
				' nothing and avoids this message.
				MsgBox(mFunction & xLang(" não definida", " not defined", "no esta definida", "???"))
			End If

			If mNeedReShow Then Show_Data()

		End If

		Return True

	End Function

	Private Sub Grid2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid2.KeyDown

		' Page Up and Page Down are handled on KeyDown because KeyPress fires only for character
		' keys.
		If e.KeyCode = Keys.PageUp Then
			Page_Up()
		ElseIf e.KeyCode = Keys.PageDown Then
			Page_Down()
		End If

	End Sub

	Private Sub PCFPRO_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown


		' Escape at form level closes the form straight away, without the two-step disarm used on
		' the grid.
		If e.KeyCode = Keys.Escape Then
			mFilterPro = ""
			Filtro = ""
			Me.Dispose()
		End If

	End Sub

	Function xPesquisa()
		With New PCFPRO_Pesquisa
			.ShowDialog()
		End With

		' The grid is reloaded after every search dialog, whatever the search returned.
		Show_Data()

		Return True
	End Function

	''' <summary>
	''' Sets the title and the captions of columns 1 to 16 for "p", "e" or "s". Any other code
	''' leaves them unchanged, and the function always returns True.
	''' </summary>
	Function set_prompts(ByVal mLang As String)

		If mLang = "p" Then
			Me.Text = "Lasernet 2000 - Ficheiro de Produtos"

			Grid2.Cols(1).Caption = "Código"
			Grid2.Cols(2).Caption = "Descrição"
			Grid2.Cols(3).Caption = "Stock"
			Grid2.Cols(4).Caption = "Virtual"
			Grid2.Cols(5).Caption = "Preço 1"
			Grid2.Cols(6).Caption = "P.M.C."
			Grid2.Cols(7).Caption = "Genérico"
			Grid2.Cols(8).Caption = "Ref Forn"
			Grid2.Cols(9).Caption = "Preço 2"
			Grid2.Cols(10).Caption = "Preço 3"
			Grid2.Cols(11).Caption = "Preço 4"
			Grid2.Cols(12).Caption = "Preço 5"
			Grid2.Cols(13).Caption = "Preço 6"
			Grid2.Cols(14).Caption = "Classe"
			Grid2.Cols(15).Caption = "Foto"
			Grid2.Cols(16).Caption = "Recno"

		ElseIf mLang = "e" Then
			Me.Text = "Lasernet 2000 - Product File"

			Grid2.Cols(1).Caption = "Code"
			Grid2.Cols(2).Caption = "Description"
			Grid2.Cols(3).Caption = "Stock"
			Grid2.Cols(4).Caption = "Virtual"
			Grid2.Cols(5).Caption = "Price 1"
			Grid2.Cols(6).Caption = "A.C.P."
			Grid2.Cols(7).Caption = "Generic"
			Grid2.Cols(8).Caption = "Supp Ref"
			Grid2.Cols(9).Caption = "Price 2"
			Grid2.Cols(10).Caption = "Price 3"
			Grid2.Cols(11).Caption = "Price 4"
			Grid2.Cols(12).Caption = "Price 5"
			Grid2.Cols(13).Caption = "Price 6"
			Grid2.Cols(14).Caption = "Class"
			Grid2.Cols(15).Caption = "Phot"
			Grid2.Cols(16).Caption = "Recno"

		ElseIf mLang = "s" Then
			Me.Text = "Lasernet 2000 - Fichero de Productos"

			Grid2.Cols(1).Caption = "Codigo"
			Grid2.Cols(2).Caption = "Description"
			Grid2.Cols(3).Caption = "Stock"
			Grid2.Cols(4).Caption = "Virtual"
			Grid2.Cols(5).Caption = "Precio 1"
			Grid2.Cols(6).Caption = "P.M.C."
			Grid2.Cols(7).Caption = "Genérico"
			Grid2.Cols(8).Caption = "Ref Prov"
			Grid2.Cols(9).Caption = "Precio 2"
			Grid2.Cols(10).Caption = "Precio 3"
			Grid2.Cols(11).Caption = "Precio 4"
			Grid2.Cols(12).Caption = "Precio 5"
			Grid2.Cols(13).Caption = "Precio 6"
			Grid2.Cols(14).Caption = "Recno"
			Grid2.Cols(14).Caption = "Classe"
			Grid2.Cols(15).Caption = "Foto"
			Grid2.Cols(16).Caption = "Recno"

		End If

		Return True
	End Function


	''' <summary>
	''' The view menu item arms the grid exactly as the V key does.
	''' </summary>
	Private Sub xiView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiView.Click

		Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
		Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
		Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
		mFunction = "Visualiza"
		mGridActive = True

	End Sub

End Class
