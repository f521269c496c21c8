' Fills the form's bank summary panel from the bank table, and switches to the transaction grid
' for a chosen bank. xLoadBancos first writes type "1" into every blank account type. It then
' walks the PCFBAN2 order, showing each type "1" bank's name and balance in the numbered
' BkNm/BkBal label pairs 1 to 20, and totals type "1" and type "2" balances into sSum1 and sSum2.
' xSelectBank looks up a bank through the same PCFBAN2 order and stores its code in mUseBank,
' falling back to mBankOne. It then runs xCriaFich, xExtraiDados and Show_Data in that order,
' hides Panel2 and raises Grid1. Both methods open the table with DranovikX.XUSE, move through it
' with the sx_ calls and close it with sx_Close before leaving, while the hover and leave handlers
' only restyle bank name labels.
Option Strict Off
Option Explicit On

Imports Apollo.ApolloAPI
Imports System.ComponentModel
Imports Infragistics.Win 
Imports System.Data.SqlClient

Imports VB = Microsoft.VisualBasic

Partial Public Class PCFS80_Lista_Transacções
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

	''' <summary>
	''' Reads the bank records in two passes: the first repairs blank account types, and the second
	''' fills label rows for type "1" banks and totals types "1" and "2". Balances below zero are
	''' shown in red and all others in black. Nothing is returned; all results land on the form's
	''' controls.
	''' </summary>
	Function xLoadBancos()
		Dim d, g, h
		Dim xSum1 As Object = 0
		Dim xSum2 As Object = 0
		Dim xLine As Object = 0
		Dim Bk
		Dim b_code, b_type, b_nm, b_bal
		Dim b1, b2, b3, b4
		
		' b1Y starts at the first balance row, so with no type "1" records sSum1 stays level with
		' BKBal1. Each filled slot then moves it down to that slot's row.
		Dim b1Y As Integer = BKBal1.Location.Y
		' b2Y is CCBal1's row here and is set to the same value again for each type "2" record, so
		' sSum2 always sits on that row.
		Dim b2Y As Integer = CCBal1.Location.Y
		' In VB the second and third = in this line are comparisons, not assignments, so g and h
		' are not set here and only xCounter receives a value.
		Dim xCounter As Integer = g = h = 0
		
		' Read-write mode is needed because the first pass below writes B_ACCT_TP back into the
		' table.
		DranovikX.XUSE(Dranovik1.fPCFBAN, "RW")
		
		' Blank B_ACCT_TP values are stored as "1" first, in natural record order, so the
		' PCFBAN2 scan below sees them as type "1" and keeps its place.
		sx_SetOrder(0)
		sx_GoTop()
		Do While sx_Eof() = 0
			' Trim makes a value of only spaces count as blank too.
			If Trim(sx_GetString("B_ACCT_TP")) = "" Then
				' Each repaired record is locked by its record number, written and committed on
				' its own before the cursor moves on.
				sx_Rlock(sx_RecNo())
				sx_PutString("B_ACCT_TP", "1")
				sx_Commit()
			End If
			sx_Skip(1)
		Loop
		
		' Second pass: the inner loop reads one unbroken run of equal B_ACCT_TP values at a time,
		' and the outer loop then takes up the next record, whatever its type.
		sx_SetOrder(sx_TagArea("PCFBAN2"))
		sx_GoTop()
		Do While sx_Eof() = 0
			b_type = sx_GetString("B_ACCT_TP")
			If b_type = "1" Or b_type = "2" Then
				' The run ends when the type changes or the end is reached. The record that ends
				' it is not skipped, so the outer loop examines it next.
				Do While b_type = sx_GetString("B_ACCT_TP") And sx_Eof() = 0
					b_nm = VB.Trim(sx_GetString("B_NAME"))
					' The balance is read once as text for the label and once as a number for the
					' totals and the sign test. With comma grouping, -1234.5 formats as
					' "-1,234.50" and 0.5 as "0.50".
					b_bal = VB.Format(sx_GetDouble("B_BAL_ACT"), "###,###,##0.00")
					Bk = sx_GetDouble("B_BAL_ACT")
					
					If b_type = "1" Then
						xSum1 = xSum1 + Bk
						' xCounter counts only type "1" records and picks the label slot. With 25
						' such banks, slots 1 to 20 are filled and xSum1 includes all 25, but the
						' Select has no case past 20, so b1Y stays at BkBal20's row.
						xCounter = xCounter + 1
						' Every case does the same for its own pair: show the name and balance
						' labels, colour the balance by sign, fill both texts and record the row.
						' A slot past the records found is left as it was.
						Select Case xCounter
							Case 1
								BkNm1.Visible = True : BKBal1.Visible = True
								If Bk < 0 Then
									BKBal1.ForeColor = System.Drawing.Color.Red
								Else
									BKBal1.ForeColor = System.Drawing.Color.Black
								End If
								
								BkNm1.Text = b_nm
								BKBal1.Text = b_bal
								' b1Y follows the last filled slot. With three type "1" banks it
								' ends at BkBal3's row, which is where sSum1 is placed.
								b1Y = BKBal1.Location.Y
							Case 2
								BkNm2.Visible = True : BKBal2.Visible = True
								If Bk < 0 Then
									BKBal2.ForeColor = System.Drawing.Color.Red
								Else
									BKBal2.ForeColor = System.Drawing.Color.Black
								End If
								
								BkNm2.Text = b_nm
								BKBal2.Text = b_bal
								b1Y = BKBal2.Location.Y
							Case 3
								BkNm3.Visible = True : BkBal3.Visible = True
								If Bk < 0 Then
									BkBal3.ForeColor = System.Drawing.Color.Red
								Else
									BkBal3.ForeColor = System.Drawing.Color.Black
								End If
								
								BkNm3.Text = b_nm
								BkBal3.Text = b_bal
								b1Y = BkBal3.Location.Y
							Case 4
								BkNm4.Visible = True : BkBal4.Visible = True
								If Bk < 0 Then
									BkBal4.ForeColor = System.Drawing.Color.Red
								Else
									BkBal4.ForeColor = System.Drawing.Color.Black
								End If
								
								BkNm4.Text = b_nm
								BkBal4.Text = b_bal
								b1Y = BkBal4.Location.Y
							Case 5
								BkNm5.Visible = True : BkBal5.Visible = True
								If Bk < 0 Then
									BkBal5.ForeColor = System.Drawing.Color.Red
								Else
									BkBal5.ForeColor = System.Drawing.Color.Black
								End If
								
								BkNm5.Text = b_nm
								BkBal5.Text = b_bal
								b1Y = BkBal5.Location.Y
							Case 6
								BkNm6.Visible = True : BkBal6.Visible = True
								If Bk < 0 Then
									BkBal6.ForeColor = System.Drawing.Color.Red
								Else
									BkBal6.ForeColor = System.Drawing.Color.Black
								End If
								
								BkNm6.Text = b_nm
								BkBal6.Text = b_bal
								b1Y = BkBal6.Location.Y
							Case 7
								BkNm7.Visible = True : BkBal7.Visible = True
								If Bk < 0 Then
									BkBal7.ForeColor = System.Drawing.Color.Red
								Else
									BkBal7.ForeColor = System.Drawing.Color.Black
								End If
								
								BkNm7.Text = b_nm
								BkBal7.Text = b_bal
								b1Y = BkBal7.Location.Y
							Case 8
								BkNm8.Visible = True : BKBal8.Visible = True
								If Bk < 0 Then
									BKBal8.ForeColor = System.Drawing.Color.Red
								Else
									BKBal8.ForeColor = System.Drawing.Color.Black
								End If
								
								BkNm8.Text = b_nm
								BKBal8.Text = b_bal
								b1Y = BKBal8.Location.Y
							Case 9
								BkNm9.Visible = True : BKBal9.Visible = True
								If Bk < 0 Then
									BKBal9.ForeColor = System.Drawing.Color.Red
								Else
									BKBal9.ForeColor = System.Drawing.Color.Black
								End If
								
								BkNm9.Text = b_nm
								BKBal9.Text = b_bal
								b1Y = BKBal9.Location.Y
							Case 10
								BkNm10.Visible = True : BkBal10.Visible = True
								If Bk < 0 Then
									BkBal10.ForeColor = System.Drawing.Color.Red
								Else
									BkBal10.ForeColor = System.Drawing.Color.Black
								End If
								
								BkNm10.Text = b_nm
								BkBal10.Text = b_bal
								b1Y = BkBal10.Location.Y
							Case 11
								BkNm11.Visible = True : BkBal11.Visible = True
								If Bk < 0 Then
									BkBal11.ForeColor = System.Drawing.Color.Red
								Else
									BkBal11.ForeColor = System.Drawing.Color.Black
								End If
								
								BkNm11.Text = b_nm
								BkBal11.Text = b_bal
								b1Y = BkBal11.Location.Y
							Case 12
								BkNm12.Visible = True : BkBal12.Visible = True
								If Bk < 0 Then
									BkBal12.ForeColor = System.Drawing.Color.Red
								Else
									BkBal12.ForeColor = System.Drawing.Color.Black
								End If
								
								BkNm12.Text = b_nm
								BkBal12.Text = b_bal
								b1Y = BkBal12.Location.Y
							Case 13
								BkNm13.Visible = True : BkBal13.Visible = True
								If Bk < 0 Then
									BkBal13.ForeColor = System.Drawing.Color.Red
								Else
									BkBal13.ForeColor = System.Drawing.Color.Black
								End If
								
								BkNm13.Text = b_nm
								BkBal13.Text = b_bal
								b1Y = BkBal13.Location.Y
							Case 14
								BkNm14.Visible = True : BkBal14.Visible = True
								If Bk < 0 Then
									BkBal14.ForeColor = System.Drawing.Color.Red
								Else
									BkBal14.ForeColor = System.Drawing.Color.Black
								End If
								
								BkNm14.Text = b_nm
								BkBal14.Text = b_bal
								b1Y = BkBal14.Location.Y
							Case 15
								BkNm15.Visible = True : BkBal15.Visible = True
								If Bk < 0 Then
									BkBal15.ForeColor = System.Drawing.Color.Red
								Else
									BkBal15.ForeColor = System.Drawing.Color.Black
								End If
								
								BkNm15.Text = b_nm
								BkBal15.Text = b_bal
								b1Y = BkBal15.Location.Y
							Case 16
								BkNm16.Visible = True : BkBal16.Visible = True
								If Bk < 0 Then
									BkBal16.ForeColor = System.Drawing.Color.Red
								Else
									BkBal16.ForeColor = System.Drawing.Color.Black
								End If
								
								BkNm16.Text = b_nm
								BkBal16.Text = b_bal
								b1Y = BkBal16.Location.Y
							Case 17
								BkNm17.Visible = True : BkBal17.Visible = True
								If Bk < 0 Then
									BkBal17.ForeColor = System.Drawing.Color.Red
								Else
									BkBal17.ForeColor = System.Drawing.Color.Black
								End If
								
								BkNm17.Text = b_nm
								BkBal17.Text = b_bal
								b1Y = BkBal17.Location.Y
							Case 18
								BkNm18.Visible = True : BkBal18.Visible = True
								If Bk < 0 Then
									BkBal18.ForeColor = System.Drawing.Color.Red
								Else
									BkBal18.ForeColor = System.Drawing.Color.Black
								End If
								
								BkNm18.Text = b_nm
								BkBal18.Text = b_bal
								b1Y = BkBal18.Location.Y
							Case 19
								BkNm19.Visible = True : BkBal19.Visible = True
								If Bk < 0 Then
									BkBal19.ForeColor = System.Drawing.Color.Red
								Else
									BkBal19.ForeColor = System.Drawing.Color.Black
								End If
								
								BkNm19.Text = b_nm
								BkBal19.Text = b_bal
								b1Y = BkBal19.Location.Y
							Case 20
								BkNm20.Visible = True : BkBal20.Visible = True
								If Bk < 0 Then
									BkBal20.ForeColor = System.Drawing.Color.Red
								Else
									BkBal20.ForeColor = System.Drawing.Color.Black
								End If
								
								BkNm20.Text = b_nm
								BkBal20.Text = b_bal
								b1Y = BkBal20.Location.Y
						End Select
					ElseIf b_type = "2" Then
						' Type "2" records only add to xSum2; they fill no name or balance labels
						' here.
						xSum2 = xSum2 + Bk
						b2Y = CCBal1.Location.Y
					End If
					sx_Skip(1)
				Loop
			Else
				' Records whose type is neither "1" nor "2" are passed over one at a time.
				sx_Skip(1)
			End If
		Loop
		' The table is closed before the totals are shown, since nothing below reads from it.
		sx_Close()
		
		'set values to Sum vars:
		xSum1 = VB.Format(xSum1, "###,###,##0.00")
		' From here xSum1 and xSum2 hold formatted text. The sign tests below therefore compare
		' that text with 0, which Option Strict Off allows by converting it back to a number.
		xSum2 = VB.Format(xSum2, "###,###,##0.00")
		If xSum1 < 0 Then
			sSum1.ForeColor = System.Drawing.Color.Red
		Else
			sSum1.ForeColor = System.Drawing.Color.Black
		End If
		
		If xSum2 < 0 Then
			sSum2.ForeColor = System.Drawing.Color.Red
		Else
			sSum2.ForeColor = System.Drawing.Color.Black
		End If
		
		' Both totals sit 250 pixels to the right of the first balance label. sSum1's row comes
		' from the last filled type "1" slot, and sSum2's row from CCBal1.
		sSum1.Location = New System.Drawing.Point(BKBal1.Location.X + 250, b1Y)
		sSum1.Text = CStr(xSum1)
		
		sSum2.Location = New System.Drawing.Point(BKBal1.Location.X + 250, b2Y)
		sSum2.Text = CStr(xSum2)
	End Function
	
	''' <summary>
	''' Only mUseBank and w_file carry the choice on to the three calls that follow, since none of
	''' them is passed an argument. SelectedBank is used only to build the seek key.
	''' </summary>
	Function xSelectBank(ByVal SelectedBank)
		Dim b1, b2, b3, b4
		' Opened in SHARE mode, since this method only reads the table.
		DranovikX.XUSE(Dranovik1.fPCFBAN, "SHARE")
		
		sx_SetOrder(sx_TagArea("PCFBAN2"))
		' The seek key is "1" followed by SelectedBank, the same type code as the banks listed in
		' the panel's named rows.
		sx_Seek("1" & SelectedBank)
		If sx_Eof() = 0 Then
			mUseBank = Trim(sx_GetString("B_CODE"))
		Else
			' When the seek leaves the cursor at end of file, mBankOne is used instead, so
			' mUseBank is set on every call whether or not a match was found.
			mUseBank = mBankOne
		End If
		sx_Close()
		
		' w_file is assigned before the three calls below. Its name is fixed, so every selection
		' reuses the same path under mTempFolder.
		w_file = Dranovik1.mTempFolder & "T0000BAN"
		Call xCriaFich()
		Call xExtraiDados()
		Call Show_Data()
		' The grid takes the bank panel's place on screen only after the data calls have finished:
		' Panel2 is hidden, and Grid1 is shown and raised above overlapping controls.
		Panel2.Hide()
		Grid1.Show()
		Grid1.BringToFront()
	End Function
	
	''' <summary>
	''' Hover styling for BkNm1: blue, bold and underlined. xHover2 to xHover20 repeat it for their
	''' own labels, so a change to this look must be made in every one of them.
	''' </summary>
	Private Sub xHover1(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm1.MouseHover
		BkNm1.Appearance.ForeColor = System.Drawing.Color.Blue
		BkNm1.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
		BkNm1.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
	End Sub
	
	Private Sub xHover2(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm2.MouseHover
		BkNm2.Appearance.ForeColor = System.Drawing.Color.Blue
		BkNm2.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
		BkNm2.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
	End Sub
	
	Private Sub xHover3(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm3.MouseHover
		BkNm3.Appearance.ForeColor = System.Drawing.Color.Blue
		BkNm3.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
		BkNm3.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
	End Sub
	
	Private Sub xHover4(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm4.MouseHover
		BkNm4.Appearance.ForeColor = System.Drawing.Color.Blue
		BkNm4.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
		BkNm4.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
	End Sub
	
	Private Sub xHover5(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm5.MouseHover
		BkNm5.Appearance.ForeColor = System.Drawing.Color.Blue
		BkNm5.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
		BkNm5.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
	End Sub
	
	Private Sub xHover6(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm6.MouseHover
		BkNm6.Appearance.ForeColor = System.Drawing.Color.Blue
		BkNm6.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
		BkNm6.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
	End Sub
	
	Private Sub xHover7(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm7.MouseHover
		BkNm7.Appearance.ForeColor = System.Drawing.Color.Blue
		BkNm7.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
		BkNm7.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
	End Sub
	
	Private Sub xHover8(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm8.MouseHover
		BkNm8.Appearance.ForeColor = System.Drawing.Color.Blue
		BkNm8.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
		BkNm8.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
	End Sub
	
	Private Sub xHover9(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm9.MouseHover
		BkNm9.Appearance.ForeColor = System.Drawing.Color.Blue
		BkNm9.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
		BkNm9.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
	End Sub
	
	Private Sub xHover10(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm10.MouseHover
		BkNm10.Appearance.ForeColor = System.Drawing.Color.Blue
		BkNm10.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
		BkNm10.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
	End Sub
	
	Private Sub xHover11(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm11.MouseHover
		BkNm11.Appearance.ForeColor = System.Drawing.Color.Blue
		BkNm11.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
		BkNm11.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
	End Sub
	
	Private Sub xHover12(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm12.MouseHover
		BkNm12.Appearance.ForeColor = System.Drawing.Color.Blue
		BkNm12.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
		BkNm12.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
	End Sub
	
	Private Sub xHover13(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm13.MouseHover
		BkNm13.Appearance.ForeColor = System.Drawing.Color.Blue
		BkNm13.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
		BkNm13.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
	End Sub
	
	Private Sub xHover14(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm14.MouseHover
		BkNm14.Appearance.ForeColor = System.Drawing.Color.Blue
		BkNm14.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
		BkNm14.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
	End Sub
	
	Private Sub xHover15(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm15.MouseHover
		BkNm15.Appearance.ForeColor = System.Drawing.Color.Blue
		BkNm15.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
		BkNm15.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
	End Sub
	
	Private Sub xHover16(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm16.MouseHover
		BkNm16.Appearance.ForeColor = System.Drawing.Color.Blue
		BkNm16.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
		BkNm16.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
	End Sub
	
	Private Sub xHover17(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm17.MouseHover
		BkNm17.Appearance.ForeColor = System.Drawing.Color.Blue
		BkNm17.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
		BkNm17.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
	End Sub
	
	Private Sub xHover18(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm18.MouseHover
		BkNm18.Appearance.ForeColor = System.Drawing.Color.Blue
		BkNm18.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
		BkNm18.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
	End Sub
	
	Private Sub xHover19(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm19.MouseHover
		BkNm19.Appearance.ForeColor = System.Drawing.Color.Blue
		BkNm19.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
		BkNm19.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
	End Sub
	
	Private Sub xHover20(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm20.MouseHover
		BkNm20.Appearance.ForeColor = System.Drawing.Color.Blue
		BkNm20.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
		BkNm20.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
	End Sub
	
	''' <summary>
	''' Undoes xHover1's styling when the mouse leaves BkNm1, returning the text to black with bold
	''' and underline switched off.
	''' </summary>
	Private Sub xLeave1(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm1.MouseLeave
		BkNm1.Appearance.ForeColor = System.Drawing.Color.Black
		BkNm1.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
		BkNm1.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.False
	End Sub
	
	''' <summary>
	''' Same reset for BkNm2, undoing xHover2's blue, bold, underlined look.
	''' </summary>
	Private Sub xLeave2(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm2.MouseLeave
		BkNm2.Appearance.ForeColor = System.Drawing.Color.Black
		BkNm2.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
		BkNm2.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.False
	End Sub
	
End Class
