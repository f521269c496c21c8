' Edits one line item of a quote stored in the fPCFITE table, which it opens through LasernetX and
' the sx_ record functions. On load the form fills its pick lists, reads the record at mOrcRec
' into shared variables and controls through xGetItem, and derives the totals it shows. The
' Previous and Next buttons move along the PCFITE5 order within the same quote number and reload
' through that same path. Save reopens the table for writing, locks the record, writes the edited
' controls back and commits. Whether editing is allowed depends on the item status and mFunction,
' and is applied through xProtect or xUnProtect.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Apollo.ApolloAPI
Public Class PCFK25_Modify
	''' <summary>
	''' Item date read from I_DATE. It chooses the VAT rate set on load and is the base of the
	''' delivery date.
	''' </summary>
	Dim mDate As Date
    ''' <summary>
    ''' Delivery lead time in days, read from I_PRAZOENT.
    ''' </summary>
    Dim mPrazoEnt As Double
    ''' <summary>
    ''' VAT type code from I_IVA_TP, passed to xCalcItem on load and on recalculation. The sIvaTp
    ''' checkbox never changes it.
    ''' </summary>
    Dim mIvaTp As String

    Private Sub PCFK25_Modify_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim xMat(4) As String
        Dim xIva(3) As String
        Dim i As Integer

		Call xSetTooltips()
		' Regional detection is off, so the symbols come from the shared mDecSym and mDecSep. The
		' grouping symbol is assigned twice, and mDecSep is the value kept.
		sUnit.NumberDetectRegionalOptions = False
		sUnit.NumberDigitGroupingSymbol = "~"
        sUnit.NumberDecimalSymbol = mDecSym
        sUnit.NumberDigitGroupingSymbol = mDecSep
        sUnit.NumberOfDecimalDigits = mDec

        sCusto.NumberDetectRegionalOptions = False
        sCusto.NumberDigitGroupingSymbol = "~"
        sCusto.NumberDecimalSymbol = mDecSym
        sCusto.NumberDigitGroupingSymbol = mDecSep
        sCusto.NumberOfDecimalDigits = mDec

        Me.NicePanel1.HeaderText = Trim(mNumber)
        ' mStatus still holds its value from before xGetItem runs. xGetItem sets the save button
        ' and the lock state again from the item's own status.
        If mStatus = "C" Then
            btnSave.Enabled = False
        End If
        sUn.AllHeaderCaptions = "Unidades"
        sUn.MaxVisible = 5
        ' Each unit entry is three characters wide, and the first one is a blank for no unit.
        xMat(0) = "   "
        xMat(1) = "Mts"
        xMat(2) = "Km "
        xMat(3) = "Lts"
        xMat(4) = "Hr "

        For i = 0 To 4
            sUn.AddRow()
            sUn.set_ItemText(i, 0, xMat(i))
        Next i

        sEmbala.Items.Clear()
        ' ReDim reuses the array for the four packaging codes, with a blank first entry for none.
        ReDim xMat(3)
        xMat(0) = "   "
        xMat(1) = "BOB"
        xMat(2) = "PEC"
        xMat(3) = "ROL"

        For i = 0 To 3
            sEmbala.Items.Add(xMat(i))
        Next i
        'Embalagem
        Call xGetItem(mOrcRec)

        ' The rate set depends on mDate, so this block has to stay after the xGetItem call above,
        ' which is the only place in this form that assigns it.
        sTaxaIva.AllHeaderCaptions = "Taxas de IVA"
        sTaxaIva.MaxVisible = 4
        ' For example, a Portugal item dated on or after mIva6Changed and before mIva7Changed gets
        ' the rows 0, 6, 13, 21, and any other date gets 0, 6, 13, 23. Countries other than POR,
        ' SPA and MAD get four zero rows. The integers become strings implicitly under Option
        ' Strict Off.
        If mUserCountry = "POR" Then
            If DateValue(CStr(mDate)) >= mIva6Changed And DateValue(CStr(mDate)) < mIva7Changed Then
                xIva(0) = 0
                xIva(1) = 6
                xIva(2) = 13
                xIva(3) = 21
            Else
                xIva(0) = 0
                xIva(1) = 6
                xIva(2) = 13
                xIva(3) = 23
            End If
        ElseIf mUserCountry = "SPA" Then
            xIva(0) = 0
            xIva(1) = 7
            xIva(2) = 16
            xIva(3) = 20
        ElseIf mUserCountry = "MAD" Then
            xIva(0) = 0
            xIva(1) = 5
            xIva(2) = 13
            xIva(3) = 0
        Else
            xIva(0) = 0
            xIva(1) = 0
            xIva(2) = 0
            xIva(3) = 0
        End If
        For i = 0 To 3
            sTaxaIva.AddRow()
            sTaxaIva.set_ItemText(i, 0, xIva(i))
        Next i

		' Decimal digits are set again after xGetItem has written the item values into sUnit and
		' sCusto.
		sUnit.NumberOfDecimalDigits = mDec
		sCusto.NumberOfDecimalDigits = mDec
		
		Me.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
	
	Private Sub btnCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancel.Click
		' Closes without writing, so any changes in the controls are lost.
		Me.Dispose()
	End Sub
	
	
	''' <summary>
	''' Opens the table shared, positions on the given record, and copies its fields into shared
	''' variables and controls before closing it. It then derives the totals from the control text
	''' and resets the save button and lock state from the status, so calling it again for another
	''' record refreshes the whole form.
	''' </summary>
	Public Function xGetItem(ByVal mOrcRec As Object) As Object
		Call LasernetX.XUSE(fPCFITE, "SHARE")
		Call sx_Go(mOrcRec)
		mNumber = sx_GetString("I_ORCAM")
		mCliCode = sx_GetString("I_CLIENT")
		mStatus = sx_GetString("I_STATUS")
		mQuant = sx_GetDouble("I_QUANT")
		mUnit = sx_GetDouble("I_UNIT")
		mDesct1 = sx_GetDouble("I_DESCT")
		mDesct2 = sx_GetDouble("I_DESCT2")
		mDesct3 = sx_GetDouble("I_DESCT3")
		mDesct4 = sx_GetDouble("I_DESCT4")
		mIvaTp = sx_GetString("I_IVA_TP")
		mTaxaIva = sx_GetDouble("I_IVA")
		mMoeda = sx_GetString("I_MOEDA")
		mCambio = sx_GetDouble("I_CAMBIO")
		mDate = xx_GetDateString("I_DATE")
		mPrazoEnt = sx_GetDouble("I_PRAZOENT")
        ' Runs on the raw record values before any control is filled. The totals further down read
        ' mLiq only after this call.
        Call xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)
		sProduct.Text = sx_GetString("I_PRODUCT")
		sDesc1.Text = sx_GetString("I_DESC_1")
		sDesc2.Text = sx_GetString("I_DESC_2")
		sDesc3.Text = sx_GetString("I_DESC_3")
		sDesc4.Text = sx_GetString("I_DESC_4")
		sLinha.Text = sx_GetString("I_LINHA")
		sQuant.Text = CStr(mQuant)
        sUn.Text = (sx_GetString("I_UN"))
        sEmbala.Value = sx_GetString("I_EMBALA")
        
        sUnit.Text = CStr(mUnit)
		' Only "K" checks the box. Any other value, including the single space that Save writes,
		' leaves it unchecked.
		If sx_GetString("I_KM") = "K" Then
			sKm.Checked = True
		Else
			sKm.Checked = False
		End If
        sDesct1.Text = CStr(mDesct1)
		sDesct2.Text = CStr(mDesct2)
		sDesct3.Text = CStr(mDesct3)
		sDesct4.Text = CStr(mDesct4)
		sTaxaIva.Text = CStr(mTaxaIva)
		sCusto.Text = CStr(sx_GetDouble("I_CUSTO"))
		' The rate also goes into the combo's edit text, which is the part Save reads back.
		sTaxaIva.EditText = CStr(sx_GetDouble("I_IVA"))
		' "-" means checked, and Save writes back either "-" or "+".
		If sx_GetString("I_IVA_TP") = "-" Then
			sIvaTp.Checked = True
		Else
			sIvaTp.Checked = False
		End If
		sObsInt.Text = Trim(sx_GetString("I_OBS"))
		sObsExt.Text = Trim(sx_GetString("I_OBS_EXT"))
		sPrazoEnt.Text = CStr(mPrazoEnt)
		' Int rounds the lead time down, so 15.7 adds 15 days to mDate. Unlike the Change handler,
		' this line does not check IsNumeric first.
		sPrazoEntDt.Text = DateAdd(Microsoft.VisualBasic.DateInterval.Day, Int(sPrazoEnt.Text), mDate)
		
		mOrcRec = sx_RecNo()
		Call sx_Close()
		
		' With quantity 10, unit price 5 and mLiq 45, the fields read 45.00 net, 50.00 gross and
		' 5.00 discount. With a cost of 3, profit is 45 - 30 = 15.00. Discount and profit are
		' computed from the formatted text, so they use values rounded to two places.
		sComDesc.Text = Format(mLiq, "###,##0.00")
		sSemDesc.Text = Format((CDbl(sQuant.Text) * CDbl(sUnit.Text)), "###,##0.00")
		sDesconto.Text = Format((CDbl(sSemDesc.Text) - CDbl(sComDesc.Text)), "###,##0.00")
		sLucro.Text = Format((CDbl(sComDesc.Text) - CDbl(sCusto.Text) * CDbl(sQuant.Text)), "###,##0.00")
		' Net price per unit: 45 / 10 shows 4.50, or 4.50000 when mDec is not 2.
		If mDec = 2 Then
			sUnitCom.Text = Format((mLiq / CDbl(sQuant.Text)), "###,##0.00")
		Else
			sUnitCom.Text = Format((mLiq / CDbl(sQuant.Text)), "###,##0.00000")
		End If
		
		
		' Status "C" always locks the item. Otherwise editing is allowed only when mFunction is
		' "Modify Item".
		If mStatus = "C" Then
			Call xProtect()
			btnSave.Enabled = False
		ElseIf mFunction = "Modify Item" Then 
			btnSave.Enabled = True
			Call xUnProtect()
		Else 
			btnSave.Enabled = False
			Call xProtect()
		End If
		Exit Function
		
	End Function
	
	''' <summary>
	''' Writes the controls back under a record lock. If a conversion such as CDbl on non-numeric
	''' text throws, the Finally still unlocks and closes the table. The exception then propagates,
	''' sx_Commit is not reached, and Dispose is skipped, so the form stays open.
	''' </summary>
	Private Sub btnSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSave.Click
		Call LasernetX.XUSE(fPCFITE, "RW")
		Call sx_Go(mOrcRec)
		Call sx_RLock(sx_RecNo())
		Try
		' The product code is not written, which matches sProduct staying locked in xUnProtect.
		Call sx_PutString("I_DESC_1", sDesc1.Text)
		Call sx_PutString("I_DESC_2", sDesc2.Text)
		Call sx_PutString("I_DESC_3", sDesc3.Text)
		Call sx_PutString("I_DESC_4", sDesc4.Text)
		Call sx_PutDouble("I_QUANT", CDbl(sQuant.Text))
        Call sx_PutString("I_UN", sUn.Text)
        Call sx_PutString("I_EMBALA", sEmbala.Value)
		Call sx_PutString("I_LINHA", sLinha.Text)
		If sKm.Checked = True Then
			Call sx_PutString("I_KM", "K")
		Else
			' A single space clears the km flag.
			Call sx_PutString("I_KM", Space(1))
		End If
		Call sx_PutDouble("I_UNIT", CDbl(sUnit.Text))
		Call sx_PutDouble("I_DESCT", CDbl(sDesct1.Text))
		Call sx_PutDouble("I_DESCT2", CDbl(sDesct2.Text))
		Call sx_PutDouble("I_DESCT3", CDbl(sDesct3.Text))
		Call sx_PutDouble("I_DESCT4", CDbl(sDesct4.Text))
		' The rate comes from the edit text of sTaxaIva, the same part that xGetItem filled from
		' I_IVA.
		Call sx_PutDouble("I_IVA", CDbl(sTaxaIva.EditText))
		Call sx_PutDouble("I_CUSTO", CDbl(sCusto.Text))
		If sIvaTp.Checked = True Then
			Call sx_PutString("I_IVA_TP", "-")
		Else
			Call sx_PutString("I_IVA_TP", "+")
		End If
		Call sx_PutString("I_OBS", sObsInt.Text)
		Call sx_PutString("I_OBS_EXT", sObsExt.Text)
		Call sx_PutDouble("I_PRAZOENT", CDbl(sPrazoEnt.Text))
		Call sx_Commit()
		Finally
		Call sx_Unlock(sx_RecNo())
		Call sx_Close()
		End Try
		Me.Dispose()
	End Sub

	''' <summary>
	''' The PCFITE5 order must keep a quote's items adjacent. If the next row is past the end or
	''' belongs to another quote, a message is shown and mOrcRec stays on the current item.
	''' </summary>
	Private Sub btnNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnNext.Click
		Call LasernetX.XUSE(fPCFITE, "SHARE")
		Call sx_SetDeleted(True)
		Call sx_SetOrder(sx_TagArea("PCFITE5"))
		Call sx_Go(mOrcRec)
		Call sx_Skip(1)
		If sx_EOF() <> 0 Then
			Call sx_Close()
			Call MsgBox("Fim do Orçamento")
			Exit Sub
		End If
		If sx_GetString("I_ORCAM") <> mNumber Then
			Call sx_Close()
			MsgBox("Fim do Orçamento")
			Exit Sub
		End If
		' The record number is kept before closing. The form then reloads from it, and xCalcEncCli
		' is called with the quote number.
		mOrcRec = sx_RecNo()
		Call sx_Close()
		
		Call xGetItem(mOrcRec)
		Call xCalcEncCli(mNumber)
	End Sub

	''' <summary>
	''' Mirror of btnNext going backwards. BOF or a different quote number stops at the first item.
	''' </summary>
	Private Sub btnPrev_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnPrev.Click
		Call LasernetX.XUSE(fPCFITE, "SHARE")
		Call sx_SetDeleted(True)
		Call sx_SetOrder(sx_TagArea("PCFITE5"))
		Call sx_Go(mOrcRec)
		Call sx_Skip(-1)
		If sx_BOF() <> 0 Then
			Call sx_Close()
			Call MsgBox("Início do Orçamento")
			Exit Sub
		End If
		If sx_GetString("I_ORCAM") <> mNumber Then
			Call sx_Close()
			Call MsgBox("Início do Orçamento")
			Exit Sub
		End If
		
		mOrcRec = sx_RecNo()
		Call sx_Close()
		
		Call xGetItem(mOrcRec)
		Call xCalcEncCli(mNumber)
	End Sub
	
	''' <summary>
	''' Locks every entry control and disables the pick lists and checkboxes. It is used for status
	''' "C" and whenever mFunction is not "Modify Item".
	''' </summary>
	Public Function xProtect() As Object
		sProduct.Locked = True
		sDesc1.Locked = True
		sDesc2.Locked = True
		sDesc3.Locked = True
		sDesc4.Locked = True
        sLinha.Locked = True
        sQuant.Locked = True
        sAlter.Enabled = False
        sUn.Enabled = False
        sEmbala.Enabled = False
        sUnit.Locked = True
        sKm.Enabled = False
        sDesct1.Locked = True
		sDesct2.Locked = True
		sDesct3.Locked = True
		sDesct4.Locked = True
        sCusto.Locked = True
        sTaxaIva.Enabled = False
        sIvaTp.Enabled = False
        sObsInt.Locked = True
		sObsExt.Locked = True
		sPrazoEnt.Locked = True
		sPrazoEntDt.Locked = True
		
	End Function
	
	''' <summary>
	''' Reverses xProtect, except that sProduct stays locked and sPrazoEntDt is left untouched. Save
	''' writes neither of them.
	''' </summary>
	Public Function xUnProtect() As Object
		sProduct.Locked = True
		sDesc1.Locked = False
		sDesc2.Locked = False
		sDesc3.Locked = False
		sDesc4.Locked = False
        sQuant.Locked = False
        sLinha.Locked = False
        sAlter.Enabled = True
        sUn.Enabled = True
        sEmbala.Enabled = True
        sUnit.Locked = False
        sKm.Enabled = True
        sDesct1.Locked = False
		sDesct2.Locked = False
		sDesct3.Locked = False
		sDesct4.Locked = False
        sCusto.Locked = False
        sTaxaIva.Enabled = True
        sIvaTp.Enabled = True
        sObsInt.Locked = False
		sObsExt.Locked = False
		sPrazoEnt.Locked = False
		sDesc1.Focus()
		
	End Function

	''' <summary>
	''' Escape closes without saving, the same as Cancel. Tab becomes a HOME key press, and every
	''' other key goes to xSetKey.
	''' </summary>
	Private Sub PCFK25_Modify_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		Dim eventArgs_KeyCode As System.Windows.Forms.Keys = eventArgs.KeyCode
		If eventArgs_KeyCode = System.Windows.Forms.Keys.Escape Then
			Me.Dispose()
			Exit Sub
		ElseIf eventArgs_KeyCode = System.Windows.Forms.Keys.Tab Then 
			Call System.Windows.Forms.SendKeys.Send("{HOME}")
			Exit Sub
		Else
			Call xSetKey(eventArgs_KeyCode)
		End If
	End Sub

    ''' <summary>
    ''' Recomputes the totals from the current control text without saving, using the same formulas
    ''' as xGetItem. VAT type, currency and exchange rate still come from the loaded record, so
    ''' toggling sIvaTp has no effect here. The rate is read from sTaxaIva.Text, whereas Save uses
    ''' EditText.
    ''' </summary>
    Private Sub btnCalc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalc.Click
        Call xCalcItem(CDbl(sQuant.Text), CDbl(sUnit.Text), CDbl(sDesct1.Text), CDbl(sDesct2.Text), CDbl(sDesct3.Text), CDbl(sDesct4.Text), mIvaTp, CDbl(sTaxaIva.Text), mMoeda, mCambio)
		sComDesc.Text = Format(mLiq, "###,##0.00")
		sSemDesc.Text = Format((CDbl(sQuant.Text) * CDbl(sUnit.Text)), "###,##0.00")
		sDesconto.Text = Format((CDbl(sSemDesc.Text) - CDbl(sComDesc.Text)), "###,##0.00")
		sLucro.Text = Format((CDbl(sComDesc.Text) - CDbl(sCusto.Text) * CDbl(sQuant.Text)), "###,##0.00")
		If mDec = 2 Then
			sUnitCom.Text = Format((mLiq / CDbl(sQuant.Text)), "###,##0.00")
		Else
			sUnitCom.Text = Format((mLiq / CDbl(sQuant.Text)), "###,##0.00000")
		End If
	End Sub

	''' <summary>
	''' Attaches a Portuguese help text to each entry control and button.
	''' </summary>
	Public Function xSetTooltips() As Object
		Dim message1 As Object
		Dim message2 As Object
		Dim message3 As Object
		Dim message4 As Object
		Dim message5 As Object
		Dim message6 As Object
		Dim message7 As Object
		Dim message8 As Object
		Dim message9 As Object
		Dim message10 As Object
		Dim message11 As Object
		Dim message12 As Object
		Dim message13 As Object
		Dim message14 As Object
		Dim message15 As Object
		Dim message16 As Object
		Dim message17 As Object
		Dim message18 As Object
		Dim message19 As Object
		Dim message20 As Object
		Dim message21 As Object
		Dim message22 As Object
		
		message1 = "O código de produto do item do Orçamento" & vbCrLf & "Opcionalmente este campo pode ter sido deixado em branco." & vbCrLf & "Não pode ser modificado (use a opção elimine" & vbCrLf & "seguido de adicione para «modificar» um item do Orçamento"
		message2 = "O nome do produto"
		message3 = "Continuação do nome ou o código da bobine" & vbCrLf & "de onde se pretende fazer o corte (no" & vbCrLf & "caso de um produto tipo cabo)"
		message4 = "Mais informação sobre o produto ou o local onde se encontra" & vbCrLf & "localizada a bobine de onde se pretende fazer o corte (no" & vbCrLf & "caso de um produto tipo cabo)"
		message5 = "Mais informação sobre o produto"
		message6 = "Num conjunto de vários produtos alternativos," & vbCrLf & "um deve ser o Item principal, sendo os outros" & vbCrLf & "produtos ALTERNATIVOS (que não contam para" & vbCrLf & "o total do Orçamento"
		message7 = "Quantidade. Tem de ser maior ou igual a zero"
		message8 = "O preço por unidade, sem descontos"
		message9 = "% de desconto 1"
		message10 = "% de desconto 2"
		message11 = "% de desconto 3"
		message12 = "% de desconto 4"
		message13 = "Taxa de IVA a adicionar ao preço do produto"
		message14 = "Campo opcional. Pode indicar Metros, Litros, Horas, etc."
		message15 = "Preço unitário de custo (se for conhecido)"
		message16 = "Anotações para uso INTERNO sobre este item do Orçamento"
		message17 = "Anotações para serem impressas no Orçamento (Word) sobre este item"
		message18 = "Valida, Recalcula e faz Save deste item"
		message19 = "Use este botão para recalcular o item sem fazer Save"
		message20 = "Abandona sem guardar"
		message21 = "O item anterior"
		message22 = "O item seguinte"
		
		Me.ToolTip1.SetToolTip(sProduct, message1)
		Me.ToolTip1.SetToolTip(sDesc1, message2)
		Me.ToolTip1.SetToolTip(sDesc2, message3)
		Me.ToolTip1.SetToolTip(sDesc3, message4)
		Me.ToolTip1.SetToolTip(sDesc4, message5)
		Me.ToolTip1.SetToolTip(sAlter, message6)
		Me.ToolTip1.SetToolTip(sQuant, message7)
		Me.ToolTip1.SetToolTip(sUnit, message8)
		Me.ToolTip1.SetToolTip(sDesct1, message9)
		Me.ToolTip1.SetToolTip(sDesct2, message10)
		Me.ToolTip1.SetToolTip(sDesct3, message11)
		Me.ToolTip1.SetToolTip(sDesct4, message12)
        Me.ToolTip1.SetToolTip(sTaxaIva, message13)
        Me.ToolTip1.SetToolTip(sUn, message14)
        Me.ToolTip1.SetToolTip(sCusto, message15)
        Me.ToolTip1.SetToolTip(sObsInt, message16)
        Me.ToolTip1.SetToolTip(sObsExt, message17)
		Me.ToolTip1.SetToolTip(btnSave, message18)
		Me.ToolTip1.SetToolTip(btnCalc, message19)
		Me.ToolTip1.SetToolTip(btnCancel, message20)
		Me.ToolTip1.SetToolTip(btnPrev, message21)
		Me.ToolTip1.SetToolTip(btnNext, message22)
	End Function
	
	Private Sub sPrazoEnt_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sPrazoEnt.Change
		' Same formula as on load, re-run on every edit of the day count that is a number.
		If IsNumeric(sPrazoEnt.Text) Then sPrazoEntDt.Text = DateAdd(Microsoft.VisualBasic.DateInterval.Day, Int(sPrazoEnt.Text), DateValue(CStr(mDate)))
	End Sub

	''' <summary>
	''' Any edit to the first discount resets discounts 2 to 4 to zero. An empty first discount
	''' becomes 0, so later CDbl calls get a number. xGetItem assigns sDesct1 before the other
	''' three, so if loading raises this event, their stored values are written after the reset.
	''' </summary>
	Private Sub sDesct1_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sDesct1.Change
		If Len(Trim(sDesct1.Text)) = 0 Then
			sDesct1.Text = 0
		End If
		sDesct2.Text = 0
		sDesct3.Text = 0
		sDesct4.Text = 0
		sDesct1.Refresh()
		sDesct2.Refresh()
		sDesct3.Refresh()
		sDesct4.Refresh()
	End Sub


    Private Sub PCFK25_Modify_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        ' Focus returns to the first description each time the form is activated.
        sDesc1.SetFocus()
    End Sub
End Class
