' Shows records of the PCFORC table one grid page at a time, with colour by status and a margin
' column. Load sets up the grid and the navigator groups and resets the paging state: sort
' sequence 1, no status filter, no pointer. Shown works out how many rows fit (Dranovik1.NumRows)
' before the first Show_Data. Show_Data and Page_Down/Page_Up share Dranovik1.mPointer, the record
' number of the first row on screen. Each opens the table shared, applies the index for mSeq and
' the status filter, and closes it again, so no table area stays open between calls.
Partial Public Class PCFK80_Lista
	Inherits System.Windows.Forms.Form
	' The list's own reference filter (Filtra Referência): the shared Dranovik1.mFilter is the lines' product search (Fam/Nom/Gen).
	Dim mFilter As String

	Private Sub PCFK80_Lista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' mModulo must be set before xProfileUpd and xDefineAcessos, which run later in this
		' handler.
		Dranovik1.mModulo = "PCFK80"
		Dranovik2.xProfileUpd()
		StatusBar1.Panels("Version").Text = Dranovik1.mVersion
		StatusBar1.Panels("Licence").Text = "Licenciado a: " & Trim(Dranovik1.mCompany)
		StatusBar1.Panels("Copyright").Text = Dranovik1.mCopyright
		Grid1.Rows.Count = 1
		Grid1.Rows.MinSize = 21
		Grid1.AllowEditing = False
		Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
		Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
		Grid1.ScrollBars = ScrollBars.Horizontal
		Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
		Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
		Grid1.ShowCursor = False
		Grid1.ExtendLastCol = True
		Dranovik2.xDefineAcessos()
		eBar.Width = 188
		eBar.Groups(2).Select()
		' A navigator group is removed when its tab flag is "AD"; tabs 4 and 8 each take two
		' groups with them.
		If Dranovik1.mTab1 = "AD" Then
			eBar.Groups.Remove(Group1)
		End If
		If Dranovik1.mTab2 = "AD" Then
			eBar.Groups.Remove(Group2)
		End If
		If Dranovik1.mTab3 = "AD" Then
			eBar.Groups.Remove(Group3)
		End If
		If Dranovik1.mTab4 = "AD" Then
			eBar.Groups.Remove(Group4)
			eBar.Groups.Remove(Group5)
		End If
		If Dranovik1.mTab6 = "AD" Then
			eBar.Groups.Remove(Group6)
		End If
		If Dranovik1.mTab7 = "AD" Then
			eBar.Groups.Remove(Group7)
		End If
		If Dranovik1.mTab8 = "AD" Then
			eBar.Groups.Remove(Group8)
			eBar.Groups.Remove(Group9)
		End If
		' Pointer 0 tells Show_Data to start from the default end of the file rather than a saved
		' record.
		Dranovik1.mPointer = 0
		Dranovik1.mSeq = 1
		Dranovik1.mOrcFiltro = "All"
		mFilter = ""
		MaximizeBox = True
		WindowState = FormWindowState.Maximized
		' Sent to the back, the status bar is docked first and so below the sizer, not over the
		' navigator's last group (as in PCF180_Lista).
		StatusBar1.SendToBack()
		Refresh()
		' Without the "S" authorisation, the main-menu tool and context items 0, 4, 5 and 6 are
		' disabled.
		If Dranovik1.mAutorizaRentabilidades <> "S" Then
			MainMenu0K.Tools(0).SharedProps.Enabled = False
			ContextK80.MenuItems(0).Enabled = False
			ContextK80.MenuItems(4).Enabled = False
			ContextK80.MenuItems(5).Enabled = False
			ContextK80.MenuItems(6).Enabled = False
		End If
		' Context item 16 stays enabled only when the trimmed mContrib equals the value tested
		' here; for any other it is disabled.
		If Trim(Dranovik1.mContrib) = "502884347" Then
		Else
			ContextK80.MenuItems(16).Enabled = False
		End If
	End Sub
	Private Sub PCFK80_Lista_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
		Dim mXdif As Object
		' With data rows, the page size comes from the measured row height plus 0.2, and the
		' pixels left over go to the header row. For example, height 500 and row height 21 give
		' CInt(500/21.2)=24, minus 1 gives 23 rows, and 500-23*21.2=12.4 gives a header of 12. At
		' first show only the header exists, so mGridFactor is used instead.
		If Grid1.Rows.Count > 1 Then
			Dranovik1.NumRows = CInt(Grid1.Height / (Grid1.Rows(1).HeightDisplay + 0.2)) - 1
			mXdif = Grid1.Height - (Dranovik1.NumRows * (Grid1.Rows(1).HeightDisplay + 0.2))
			Grid1.Rows(0).HeightDisplay = CInt(mXdif)
		Else
			Dranovik1.NumRows = CInt(Grid1.Height / Dranovik1.mGridFactor)
		End If
		Show_Data()
	End Sub
	''' <summary>
	''' Fills one page of up to NumRows records, starting at mPointer. When mPointer is 0 it starts
	''' at the natural start of the chosen order, and after a search (mAfterScroll) it starts at the
	''' sought key. It then stores the first shown record back in mPointer.
	''' </summary>
	Private Sub Show_Data()
		Dim I As Integer
		Dim mCst As Object
		Dim mMgPct As Object
		Dim mStatus As Object
		Dim mDay As Object
		Dim mDt1 As Object
		Dim mDt2 As Object
		Dim mQry As Object
		Dim mStr As String
		Call DranovikX.XUSE(Dranovik1.fPCFORC, "SHARE")
		' mSeq picks the index tag; 1 and any unknown value use PCFORC3.
		Select Case Dranovik1.mSeq
			Case 1
				Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFORC3"))
			Case 2
				Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFORC1"))
			Case 3
				Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFORC2"))
			Case 4
				Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFORC6"))
			Case Else
				Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFORC3"))
		End Select
		' Each status letter filters on an exact K_STATUS match and keeps the letter in mTp for
		' the search loops below. "All" uses the list's own mFilter, or no filter when that is
		' blank. Any other value leaves filtro and mTp as they were.
		If Dranovik1.mOrcFiltro = "A" Then
			filtro = "K_STATUS = 'A'"
			mTp = "A"
		ElseIf Dranovik1.mOrcFiltro = "B" Then
			filtro = "K_STATUS = 'B'"
			mTp = "B"
		ElseIf Dranovik1.mOrcFiltro = "C" Then
			filtro = "K_STATUS = 'C'"
			mTp = "C"
		ElseIf Dranovik1.mOrcFiltro = "D" Then
			filtro = "K_STATUS = 'D'"
			mTp = "D"
		ElseIf Dranovik1.mOrcFiltro = "X" Then
			filtro = "K_STATUS = 'X'"
			mTp = "X"
		ElseIf Dranovik1.mOrcFiltro = "All" Then
			If Trim(mFilter) = "" Then
				filtro = ""
				mTp = ""
			Else
				filtro = mFilter
			End If
		End If
		mQry = Apollo.ApolloAPI.sx_Query(CStr(filtro))
		Dranovik1.TotRec = Apollo.ApolloAPI.sx_RecCount()
		Grid1.Rows.Count = 1
		If Dranovik1.TotRec > 0 Then
			' For sequences 1 and 4 the first page is the last one: go to the bottom and step back
			' NumRows-1 so that the final record fills the last row.
			If Dranovik1.mPointer = 0 Then
				If Dranovik1.mSeq = 1 Or Dranovik1.mSeq = 4 Then
					Apollo.ApolloAPI.sx_GoBottom()
					Apollo.ApolloAPI.sx_Skip(-Dranovik1.NumRows + 1)
					VScroll1.Value = VScroll1.Maximum
				Else
					Apollo.ApolloAPI.sx_GoTop()
					VScroll1.Value = VScroll1.Minimum
				End If
			Else
				If mAfterScroll = True Then
					If Dranovik1.mSeq = 1 Then
						' Soft seek lands on the next key when mSearchDate has no exact match. If
						' it runs past the end, the last page is shown instead.
						Apollo.ApolloAPI.sx_SetSoftSeek(-1)
						Apollo.ApolloAPI.sx_Seek((mSearchDate))
						Apollo.ApolloAPI.sx_SetSoftSeek(0)
						If Apollo.ApolloAPI.sx_Eof() Then
							Dranovik1.mPointer = 0
							Apollo.ApolloAPI.sx_GoBottom()
							Apollo.ApolloAPI.sx_Skip(-Dranovik1.NumRows + 1)
							VScroll1.Value = VScroll1.Maximum
						Else
							If mTp <> "" Then
								' Under a status filter, steps forward to the first record whose
								' status matches.
								Do While Apollo.ApolloAPI.sx_GetString("K_STATUS") <> mTp And Apollo.ApolloAPI.sx_Eof() = 0
									Apollo.ApolloAPI.sx_Skip(1)
								Loop
							End If
						End If
						Dranovik1.mPointer = Apollo.ApolloAPI.sx_RecNo()
					ElseIf Dranovik1.mSeq = 3 Then
						Apollo.ApolloAPI.sx_Seek((mSearchClient))
						If mTp <> "" Then
							' The loop stops as soon as either the status or the client matches,
							' or at end of file.
							Do While Apollo.ApolloAPI.sx_GetString("K_STATUS") <> mTp And Apollo.ApolloAPI.sx_GetString("K_CLIENT") <> mSearchClient And Apollo.ApolloAPI.sx_Eof() = 0
								Apollo.ApolloAPI.sx_Skip(1)
							Loop
						End If
						Dranovik1.mPointer = Apollo.ApolloAPI.sx_RecNo()
					End If
					' Cleared so that later paging goes straight to mPointer without seeking
					' again.
					mAfterScroll = False
				End If
				Apollo.ApolloAPI.sx_Go(CInt(Dranovik1.mPointer))
			End If
			Grid1.Styles.Add("SitA").ForeColor = Color.Blue
			Grid1.Styles.Add("SitB").ForeColor = Color.Black
			Grid1.Styles.Add("SitC").ForeColor = Color.Green
			Grid1.Styles.Add("SitX").ForeColor = Color.Red
			mDt1 = Now()
			I = 1
			' Records the first displayed record; Page_Down and Page_Up count from it.
			Dranovik1.mPointer = Apollo.ApolloAPI.sx_RecNo()
			Do While Apollo.ApolloAPI.sx_Eof() = 0 And I <= Dranovik1.NumRows
				' Net is K_TOTLIQ minus K_IVA, and the margin is profit over net as a percentage.
				' When the cost is 0 the margin is fixed at 100. For example, 123-23=100 net, with
				' cost 80, gives 20.0.
				Dranovik1.mTotLiq = Apollo.ApolloAPI.sx_GetDouble("K_TOTLIQ") - Apollo.ApolloAPI.sx_GetDouble("K_IVA")
				mCst = Apollo.ApolloAPI.sx_GetDouble("K_TOTCUSTO")
				Dranovik2.mLucro = CDbl(Dranovik1.mTotLiq - mCst)
				If mCst <> 0 Then
					mMgPct = (Dranovik2.mLucro * 100) / Dranovik1.mTotLiq
				Else
					mMgPct = 100
				End If
				mStatus = Apollo.ApolloAPI.sx_GetString("K_STATUS")
				' The leading tab fills column 0, so the fields start at column 1. The record
				' number goes in the last column.
				mStr = vbTab
				mStr = mStr & Apollo.ApolloAPI.sx_GetString("K_CLIENT") & vbTab
				mStr = CStr(mStr & Dranovik4.xx_GetDateString("K_ORC_DT") & vbTab)
				mStr = mStr & Apollo.ApolloAPI.sx_GetString("K_ORCAM") & vbTab
				mStr = mStr & Apollo.ApolloAPI.sx_GetString("K_NAME") & vbTab
				mStr = mStr & Apollo.ApolloAPI.sx_GetString("K_STATUS") & vbTab
				mStr = mStr & Apollo.ApolloAPI.sx_GetString("K_VEND") & vbTab
				mStr = mStr & Apollo.ApolloAPI.sx_GetString("K_OPER") & vbTab
				mStr = mStr & Format(mMgPct, "###0.0") & vbTab
				mStr = mStr & CStr(Dranovik1.mTotLiq) & vbTab
				mStr = mStr & CStr(Apollo.ApolloAPI.sx_GetDouble("K_TOTLIQ")) & vbTab
				mStr = mStr & Apollo.ApolloAPI.sx_GetString("K_ML_ST") & vbTab
				mStr = mStr & Apollo.ApolloAPI.sx_GetString("K_REF") & vbTab
				mStr = mStr & CStr(Apollo.ApolloAPI.sx_RecNo())

				'Acrescentada a referencia a coluna "REF" no final do bookmark para mais só ser necessário fazer um Apollo.ApolloAPI.sx_Query()
				Grid1.AddItem(mStr)
				' Status A is blue, B black and X red; C, D and any other value are green.
				If mStatus = "A" Then
					Grid1.Rows(I).Style = Grid1.Styles("SitA")
				ElseIf mStatus = "B" Then
					Grid1.Rows(I).Style = Grid1.Styles("SitB")
				ElseIf mStatus = "X" Then
					Grid1.Rows(I).Style = Grid1.Styles("SitX")
				Else
					Grid1.Rows(I).Style = Grid1.Styles("SitC")
				End If
				Grid1.Rows(I).HeightDisplay = 21
				Apollo.ApolloAPI.sx_Skip(1)
				I = I + 1
			Loop
			mDt2 = Now()
			mDay = DateDiff(DateInterval.Second, CDate(mDt1), CDate(mDt2))
		End If
		' Closes every open area, so the next call must open PCFORC again.
		Apollo.ApolloAPI.sx_CloseAll()
		Dim mSql As Object = True
		Grid1.Focus()
	End Sub
	''' <summary>
	''' Moves mPointer forward by one page and redraws. When fewer than NumRows records lie ahead,
	''' the end of file is reached, mPointer is kept and a message is shown instead.
	''' </summary>
	Private Sub Page_Down()
		Dim I As Object
		Call DranovikX.XUSE(Dranovik1.fPCFORC, "SHARE")
		' There is no Case Else here, so an mSeq outside 1 to 4 sets no order.
		Select Case Dranovik1.mSeq
			Case 1
				Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFORC3"))
			Case 2
				Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFORC1"))
			Case 3
				Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFORC2"))
			Case 4
				Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFORC6"))
		End Select
		filtro = ""
		' Apart from A, which uses "=", the status letters are matched with the "$" contains
		' operator.
		If Dranovik1.mOrcFiltro = "A" Then
			filtro = "K_STATUS = 'A'"
			mTp = "A"
		ElseIf Dranovik1.mOrcFiltro = "B" Then
			filtro = "K_STATUS $ 'B'"
			mTp = "B"
		ElseIf Dranovik1.mOrcFiltro = "C" Then
			filtro = "K_STATUS $ 'C'"
			mTp = "C"
		ElseIf Dranovik1.mOrcFiltro = "D" Then
			filtro = "K_STATUS $ 'D'"
			mTp = "D"
		ElseIf Dranovik1.mOrcFiltro = "X" Then
			filtro = "K_STATUS $ 'X'"
			mTp = "X"
		ElseIf Dranovik1.mOrcFiltro = "All" Then
			filtro = ""
		End If
		Apollo.ApolloAPI.sx_Query(CStr(filtro))
		Apollo.ApolloAPI.sx_Go(CInt(Dranovik1.mPointer))
		For I = 1 To Dranovik1.NumRows
			Apollo.ApolloAPI.sx_Skip(1)
		Next I
		If Not Apollo.ApolloAPI.sx_Eof() Then
			Dranovik1.mPointer = Apollo.ApolloAPI.sx_RecNo()
			Apollo.ApolloAPI.sx_Close()
			Cursor = Cursors.Default
			Call Show_Data()
		Else
			Apollo.ApolloAPI.sx_Close()
			Cursor = Cursors.Default
			MsgBox(Dranovik1.xLang("Fim do ficheiro", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Dranovik 2000")
		End If
	End Sub
	''' <summary>
	''' Steps back one page from mPointer. If that would pass the start but the top record is not
	''' already shown, it redraws from the top. Only when the page already starts at the first
	''' record does it report the beginning of the file.
	''' </summary>
	Private Sub Page_Up()
		Dim I As Object
		Call DranovikX.XUSE(Dranovik1.fPCFORC, "SHARE")
		Select Case Dranovik1.mSeq
			Case 1
				Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFORC3"))
			Case 2
				Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFORC1"))
			Case 3
				Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFORC2"))
			Case 4
				Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFORC6"))
		End Select
		If Dranovik1.mOrcFiltro = "A" Then
			filtro = "K_STATUS = 'A'"
			mTp = "A"
		ElseIf Dranovik1.mOrcFiltro = "B" Then
			filtro = "K_STATUS $ 'B'"
			mTp = "B"
		ElseIf Dranovik1.mOrcFiltro = "C" Then
			filtro = "K_STATUS $ 'C'"
			mTp = "C"
		ElseIf Dranovik1.mOrcFiltro = "D" Then
			filtro = "K_STATUS $ 'D'"
			mTp = "D"
		ElseIf Dranovik1.mOrcFiltro = "X" Then
			filtro = "K_STATUS $ 'X'"
			mTp = "X"
		ElseIf Dranovik1.mOrcFiltro = "All" Then
			filtro = ""
		End If
		Apollo.ApolloAPI.sx_Query(CStr(filtro))
		Apollo.ApolloAPI.sx_Go(CInt(Dranovik1.mPointer))
		For I = 1 To Dranovik1.NumRows
			Apollo.ApolloAPI.sx_Skip(-1)
		Next I
		If Not Apollo.ApolloAPI.sx_Bof() Then
			Dranovik1.mPointer = Apollo.ApolloAPI.sx_RecNo()
			Apollo.ApolloAPI.sx_Close()
			Call Show_Data()
			Cursor = Cursors.Default
		Else
			' A partial page remains above, so the display jumps to the first record instead of
			' stopping.
			If Dranovik1.mPointer <> Apollo.ApolloAPI.sx_RecNo() Then
				Apollo.ApolloAPI.sx_GoTop()
				Dranovik1.mPointer = Apollo.ApolloAPI.sx_RecNo()
				Apollo.ApolloAPI.sx_Close()
				Call Show_Data()
			Else
				Apollo.ApolloAPI.sx_Close()
				MsgBox(Dranovik1.xLang("Inicio do ficheiro", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Dranovik 2000")
			End If
			Cursor = Cursors.Default
		End If
	End Sub
	''' <summary>
	''' Handles the exit menu item by calling Exit_Query.
	''' </summary>
	Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Dranovik1.Exit_Query()
	End Sub
	''' <summary>
	''' Turns on row highlight and a solid focus rectangle (both off since Load) with a green focus
	''' colour. It then sets mFunction to "Print Word" and mGridActive to True, so the grid shows
	''' that a row is now to be picked.
	''' </summary>
	Private Sub mPrintWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
		Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
		Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
		Dranovik1.mFunction = "Print Word"
		Dranovik1.mGridActive = True
	End Sub
End Class
