' Moves the invoice list one page at a time and drags it by scrollbar over the file named by
' fPCFFCT, with mPointer holding the record number of the first row shown. Page_Down and Page_Up
' open the file through the Apollo layer, apply the index chosen by mSeq and the type filter
' chosen by mInvFiltro, skip NumRows records from mPointer, then close the file and call
' Show_Data. The scrollbar handler uses CodeBase instead and only moves mPointer and sets a
' tooltip, while MouseUp does the redraw.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Infragistics.Win.UltraWinGrid
Imports CrystalDecisions.Shared
Imports System.IO
Imports Word = Microsoft.Office.Interop.Word
Imports Apollo
Partial Public Class PCF180_Lista
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Moves mPointer forward by NumRows records under the current order and filter, and keeps it
	''' unchanged at end of file.
	''' </summary>
	Private Sub Page_Down()
		Dim X3 As Object
		Dim x4 As Object
		Dim i As Object
		
		X3 = DranovikX.XUSE(fPCFFCT, "SHARE")
		
		' Tags PCFFCT3, PCFFCT1 and PCFFCT2 give the order for mSeq 1, 2 and 3; any other mSeq
		' sets no order.
		Select Case mSeq
			Case 1
				X3 = ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFCT3"))
				
			Case 2
				X3 = ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFCT1"))
				
			Case 3
				X3 = ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFCT2"))
		End Select
		
		' The xBase $ operator keeps records whose F_TYPE is contained in the quoted letter; "All"
		' or any unlisted value sends an empty query.
		x4 = ""
		If mInvFiltro = "All" Then
			x4 = ""
		ElseIf mInvFiltro = "Inv"  Then 
			x4 = "F_TYPE $ 'F'"
		ElseIf mInvFiltro = "VD"  Then 
			x4 = "F_TYPE $ '$'"
		ElseIf mInvFiltro = "GR"  Then 
			x4 = "F_TYPE $ 'G'"
		ElseIf mInvFiltro = "NC"  Then 
			x4 = "F_TYPE $ 'C'"
		ElseIf mInvFiltro = "ND"  Then 
			x4 = "F_TYPE $ 'D'"
		ElseIf mInvFiltro = "FP"  Then 
			x4 = "F_TYPE $ 'P'"
		ElseIf mInvFiltro = "GT"  Then 
			x4 = "F_TYPE $ 'T'"
		End If
		X3 = ApolloAPI.sx_Query(x4)
		
		X3 = ApolloAPI.sx_Go(CInt(mPointer))
		
		' The skip starts from mPointer, so a stale record number shifts the whole page.
		For i = 1 To NumRows Step 1
			X3 = ApolloAPI.sx_Skip(1)
		Next i
		
		' Stopping at end of file leaves fewer than NumRows records ahead, so the old page stays
		' and only a message is shown.
		If Not ApolloAPI.sx_Eof() Then
			mPointer = ApolloAPI.sx_RecNo()
			X3 = ApolloAPI.sx_Close()
			Me.Cursor = System.Windows.Forms.Cursors.Default
			Call Show_Data()
		Else 
			X3 = ApolloAPI.sx_Close()
			Me.Cursor = System.Windows.Forms.Cursors.Default
			MsgBox(xLang("Fim do ficheiro", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "Dranovik 2000")
		End If
		
	End Sub
	
	''' <summary>
	''' Mirrors Page_Down, skipping NumRows records backward from mPointer.
	''' </summary>
	Private Sub Page_Up()
		Dim X3 As Object
		Dim x4 As Object
		Dim i As Object
		
		X3 = DranovikX.XUSE(fPCFFCT, "SHARE")
		
		Select Case mSeq
			Case 1
				X3 = ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFCT3"))
				
			Case 2
				X3 = ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFCT1"))
				
			Case 3
				X3 = ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFCT2"))
		End Select
		
		x4 = ""
		If mInvFiltro = "All" Then
			x4 = ""
		ElseIf mInvFiltro = "Inv"  Then 
			x4 = "F_TYPE $ 'F'"
		ElseIf mInvFiltro = "VD"  Then 
			x4 = "F_TYPE $ '$'"
		ElseIf mInvFiltro = "GR"  Then 
			x4 = "F_TYPE $ 'G'"
		ElseIf mInvFiltro = "NC"  Then 
			x4 = "F_TYPE $ 'C'"
		ElseIf mInvFiltro = "ND"  Then 
			x4 = "F_TYPE $ 'D'"
		ElseIf mInvFiltro = "FP"  Then 
			x4 = "F_TYPE $ 'P'"
		ElseIf mInvFiltro = "GT"  Then 
			x4 = "F_TYPE $ 'T'"
		End If
		X3 = ApolloAPI.sx_Query(x4)
		
		X3 = ApolloAPI.sx_Go(CInt(mPointer))
		For i = 1 To NumRows Step 1
			X3 = ApolloAPI.sx_Skip(-1)
		Next i
		
		If Not ApolloAPI.sx_Bof() Then
			'Posição do Inicio do mPointer Lido
			mPointer = ApolloAPI.sx_RecNo()
			X3 = ApolloAPI.sx_Close()
			Call Show_Data()
			Me.Cursor = System.Windows.Forms.Cursors.Default
			Exit Sub
		Else 
			' At the beginning of file with a record number different from mPointer, fewer than
			' NumRows records were above, so the page snaps to the first record; with the same
			' number, the page is already at the top.
			If mPointer <> ApolloAPI.sx_RecNo() Then
				X3 = ApolloAPI.sx_GoTop()
				mPointer = ApolloAPI.sx_RecNo()
				X3 = ApolloAPI.sx_Close()
				Call Show_Data()
			Else
				X3 = ApolloAPI.sx_Close()
				MsgBox(xLang("Inicio do ficheiro", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "Dranovik 2000")
			End If
		End If
		Me.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
	
	''' <summary>
	''' Places the CodeBase cursor at a fractional position in the selected tag. It stores the
	''' record number and key for later use, and refreshes only the tooltip.
	''' </summary>
	Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
		
		Dim mRecNoChar As Object
		Dim mCodigoChar As Object
		Dim mNomeChar As Object
		Dim mDateChar As Object
		
		Dim mDateAnt As Object
		
		Dim mExcl As Integer
		Dim x_valor As Object
		
		x_valor = e.NewValue
		Dim Data_Dec As Object
		' A NewValue of 45 gives Round(45 / 91, 2) = 0.49, the fraction passed to d4positionSet.
		Data_Dec = Round(e.NewValue / 91, 2)
		
		cb = CodeBase.code4init()
		db = CodeBase.d4open(CInt(cb), fPCFFCT)
		
		Select Case mSeq
			Case 1
				Tag = CodeBase.d4tag(CInt(db), "PCFFCT3")
				
			Case 2
				Tag = CodeBase.d4tag(CInt(db), "PCFFCT1")
				
			Case 3
				Tag = CodeBase.d4tag(CInt(db), "PCFFCT2")
				
		End Select
		
		CodeBase.d4tagSelect(CInt(db), CInt(Tag))
		
		rc = CodeBase.d4positionSet(CInt(db), Data_Dec)
		
		mPointer = CodeBase.d4recNo(CInt(db))
		
		' With the VD filter under client order, the tooltip shows client and name, the same as
		' the mSeq 3 branch.
		If mInvFiltro = "VD" And mSeq = 3 Then
			mDateChar = CodeBase.f4str(CodeBase.d4field(CInt(db), "F_CLIENT"))
			mNomeChar = CodeBase.f4str(CodeBase.d4field(CInt(db), "F_NAME"))
			ToolTip1.SetToolTip(VScroll1, mDateChar & vbCrLf & VB.Trim(mNomeChar))
		Else
			mDateAnt = ""
			
			Select Case mSeq
				Case 1
					mDateChar = CodeBase.f4str(CodeBase.d4field(CInt(db), "F_INV_DT"))
					CodeBase.date4format(mDateChar, mDateAnt, "DD/MM/CCYY")
					ToolTip1.SetToolTip(VScroll1, mDateAnt)
				Case 2
					mDateChar = CodeBase.f4str(CodeBase.d4field(CInt(db), "F_NUMBER"))
					ToolTip1.SetToolTip(VScroll1, mDateChar)
				Case 3
					mDateChar = CodeBase.f4str(CodeBase.d4field(CInt(db), "F_CLIENT"))
					mNomeChar = CodeBase.f4str(CodeBase.d4field(CInt(db), "F_NAME"))
					ToolTip1.SetToolTip(VScroll1, mDateChar & vbCrLf & VB.Trim(mNomeChar))
			End Select
		End If
		rc = CodeBase.code4initUndo(CInt(cb))
		' The key read under the active order is kept in the matching search field, and
		' mAfterScroll marks that mPointer came from a scroll.
		If mSeq = 1 Then
			mSearchDate = mDateChar
		ElseIf mSeq = 2 Then 
			mSearchNumber = mDateChar
		ElseIf mSeq = 3 Then 
			mSearchClient = mDateChar
		End If
		mAfterScroll = True
		
	End Sub
	
	''' <summary>
	''' Redraws once the drag ends, because Scroll itself never calls Show_Data.
	''' </summary>
	Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
		Show_Data()
	End Sub
End Class
