' Shows one item of an order from the fPCFEIT table so it can be viewed or edited. xGetItem reads
' the record at mEncRec into module-level variables and controls, and btnSave_Click writes the
' edited controls back. Each database step opens the table, positions on the record number and
' closes it again, so no table handle is kept between events. xCalcItem is called both on load and
' from btnCalc, and the summary fields are then built from mLiq. Prev and Next walk the PCFEIT5
' order, stop at the first record with a different I_NUMBER, then reload the item and call
' xCalcEncFor.
Imports Apollo

Public Class PCFF25_ModItem

    ''' <summary>
    ''' Both are filled by xGetItem from I_DATE and I_PRAZOENT. mDate drives the VAT rate list and
    ''' the delivery date, and mPrazoEnt is the number of days added to it.
    ''' </summary>
    Dim mDate As Date, mPrazoEnt As Double

    ''' <summary>
    ''' The pick lists and number format are set up before the record is loaded. The VAT list is
    ''' built only afterwards, because it depends on mDate, which xGetItem sets.
    ''' </summary>
    Private Sub PCFF25_ModItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xSetTooltips()
        ' Prev and Next never leave the current I_NUMBER, so this header, set once here, stays
        ' correct while navigating.
        NicePanel1.HeaderText = Trim(mNumber)
        ' Status "C" blocks saving before anything loads; xGetItem repeats the check for each item
        ' reached later.
        If mStatus = "C" Then btnSave.Enabled = False

        sUn.AllHeaderCaptions = "Unidades"
        sUn.MaxVisible = 5
        Dim uns(4) As String
        ' The first entry is three spaces, so a blank unit can be picked. "Km " and "Hr " are
        ' padded so that every entry is three characters wide.
        uns(0) = Space(3) : uns(1) = "Mts" : uns(2) = "Km " : uns(3) = "Lts" : uns(4) = "Hr "
        Dim k As Integer
        For k = 0 To 4
            sUn.AddRow()
            sUn.ItemText(k, 0) = uns(k)
        Next k

        sEmbala.AllHeaderCaptions = "Embalagem"
        sEmbala.MaxVisible = 4
        Dim emb(3) As String
        emb(0) = Space(3) : emb(1) = "BOB" : emb(2) = "PEC" : emb(3) = "ROL"
        For k = 0 To 3
            sEmbala.AddRow()
            sEmbala.ItemText(k, 0) = emb(k)
        Next k

        ' Regional detection is turned off so the symbols and digit count come from mDecSym,
        ' mDecSep and mDec. The second assignment of the grouping symbol replaces "~".
        sUnit.NumberDetectRegionalOptions = False
        sUnit.NumberDigitGroupingSymbol = "~"
        sUnit.NumberDecimalSymbol = mDecSym
        sUnit.NumberDigitGroupingSymbol = mDecSep
        sUnit.NumberOfDecimalDigits = mDec

        ' Needs mEncRec to be set before the form loads; this call fills every control and sets
        ' mDate.
        xGetItem(mEncRec)

        sTaxaIva.AllHeaderCaptions = "Taxas de IVA"
        sTaxaIva.MaxVisible = 4
        Dim taxa(3) As String
        If mUserCountry = "POR" Then
            ' For Portugal the top rate depends on the order date. A date on or after mIva6Changed
            ' and before mIva7Changed gives 21; any other date gives 23. DateValue makes the
            ' comparison by whole days only. These are only the list choices; xGetItem has already
            ' shown the item's stored rate.
            If DateValue(mDate) >= mIva6Changed And DateValue(mDate) < mIva7Changed Then
                taxa(0) = 0 : taxa(1) = 6 : taxa(2) = 13 : taxa(3) = 21
            Else
                taxa(0) = 0 : taxa(1) = 6 : taxa(2) = 13 : taxa(3) = 23
            End If
        ElseIf mUserCountry = "SPA" Then
            taxa(0) = 0 : taxa(1) = 7 : taxa(2) = 16 : taxa(3) = 20
        ElseIf mUserCountry = "MAD" Then
            taxa(0) = 0 : taxa(1) = 5 : taxa(2) = 13 : taxa(3) = 0
        Else
            ' Any other country gets four zero rates, so 0 is the only value that can be picked.
            taxa(0) = 0 : taxa(1) = 0 : taxa(2) = 0 : taxa(3) = 0
        End If
        For k = 0 To 3
            sTaxaIva.AddRow()
            sTaxaIva.ItemText(k, 0) = taxa(k)
        Next k

        sUnit.NumberOfDecimalDigits = mDec

        ' Runs after xGetItem, so for this mContrib value the box is ticked even when the record's
        ' I_KM is blank, and a later save stores "K".
        If Trim(mContrib) = "999999990" Then
            sKm.Checked = True
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the table shared, copies the item at the given record number into the module variables
    ''' and controls, and closes the table. It then derives the summary totals and sets edit
    ''' protection according to status and function.
    ''' </summary>
    Function xGetItem(ByVal mEncRec As Object) As Object
        XUSE(fPCFEIT, "SHARE")
        Call ApolloAPI.sx_Go(mEncRec)
        mNumber = ApolloAPI.sx_GetString("I_NUMBER")
        mCliCode = ApolloAPI.sx_GetString("I_SUPPLIER")
        mStatus = ApolloAPI.sx_GetString("I_STATUS")
        mQuant = ApolloAPI.sx_GetDouble("I_QUANT")
        mUnit = ApolloAPI.sx_GetDouble("I_UNIT")
        mDesct1 = ApolloAPI.sx_GetDouble("I_DESCT")
        mDesct2 = ApolloAPI.sx_GetDouble("I_DESCT2")
        mDesct3 = ApolloAPI.sx_GetDouble("I_DESCT3")
        mDesct4 = ApolloAPI.sx_GetDouble("I_DESCT4")
        Dim mIvaTp As Object
        mIvaTp = ApolloAPI.sx_GetString("I_IVA_TP")
        mTaxaIva = ApolloAPI.sx_GetDouble("I_IVA")
        mMoeda = ApolloAPI.sx_GetString("I_MOEDA")
        mCambio = ApolloAPI.sx_GetDouble("I_CAMBIO")
        mDate = xx_GetDateString("I_DATE")
        mPrazoEnt = ApolloAPI.sx_GetDouble("I_PRAZOENT")
        ' Passes the stored values; the totals further down read mLiq straight after this call.
        Call xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)
        sProduct.Text = ApolloAPI.sx_GetString("I_PRODUCT")
        sDesc1.Text = ApolloAPI.sx_GetString("I_DESC_1")
        sDesc2.Text = ApolloAPI.sx_GetString("I_DESC_2")
        sDesc3.Text = ApolloAPI.sx_GetString("I_DESC_3")
        sDesc4.Text = ApolloAPI.sx_GetString("I_DESC_4")
        sLinha.Text = ApolloAPI.sx_GetString("I_LINHA")
        sQuant.Text = mQuant
        sUn.Text = ApolloAPI.sx_GetString("I_UN")
        sEmbala.Text = ApolloAPI.sx_GetString("I_EMBALA")
        sUnit.Text = mUnit
        ' Only an I_KM of exactly "K" ticks the box; btnSave_Click writes back either "K" or a
        ' single space.
        If ApolloAPI.sx_GetString("I_KM") = "K" Then
            sKm.Checked = True
        Else
            sKm.Checked = False
        End If
        ' sDesct1 is assigned before the other three discounts. sDesct1_Change zeroes sDesct2 to
        ' sDesct4, so assigning them afterwards keeps the stored values even if that handler runs
        ' here.
        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4
        sTaxaIva.Text = mTaxaIva
        ' Text shows the rate, while EditText carries the value that btnSave_Click writes to
        ' I_IVA.
        sTaxaIva.EditText = ApolloAPI.sx_GetDouble("I_IVA")
        If ApolloAPI.sx_GetString("I_IVA_TP") = "-" Then
            sIvaTp.Checked = True
        Else
            sIvaTp.Checked = False
        End If
        sRemarks.Text = Trim(ApolloAPI.sx_GetString("I_REMARKS"))
        sPrazoEnt.Text = mPrazoEnt
        ' The delivery date is the order date plus the whole number of lead days, because Int
        ' drops any fraction; for example, 2.7 days adds 2 days.
        sPrazoEntDt.Text = DateAdd(DateInterval.Day, Int(sPrazoEnt.Text), mDate)
        mEncRec = ApolloAPI.sx_RecNo
        ApolloAPI.sx_Close()

        ' sSemDesc is quantity times unit price, sComDesc is the net mLiq, and sDesconto is their
        ' difference. Example: quantity 10, unit price 5 and mLiq 45 give 50.00, 45.00 and 5.00,
        ' and a net unit price of 4.50.
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format((sQuant.Text * sUnit.Text), "###,##0.00")
        sDesconto.Text = Format((sSemDesc.Text - sComDesc.Text), "###,##0.00")

        ' A quantity of zero shows a net unit price of 0 instead of dividing by zero. Any mDec
        ' other than 2 gives five decimal places.
        If mDec = 2 Then
            sUnitCom.Text = Format(If(CDbl(sQuant.Text) = 0, 0, mLiq / sQuant.Text), "###,##0.00")
        Else
            sUnitCom.Text = Format(If(CDbl(sQuant.Text) = 0, 0, mLiq / sQuant.Text), "###,##0.00000")
        End If
        ' Status "C" always locks the item. Otherwise only the "Modify Item" function unlocks the
        ' fields and enables saving; any other function opens the item read-only.
        If mStatus = "C" Then
            xProtect()
            btnSave.Enabled = False
        ElseIf mFunction = "Modify Item" Then
            btnSave.Enabled = True
            xUnProtect()
        Else
            btnSave.Enabled = False
            xProtect()
        End If
    End Function

    ''' <summary>
    ''' Reopens the table for writing and takes a record lock; if the lock call returns 0, the table
    ''' is closed and nothing is written. Product, status, date and totals are not written, so only
    ''' the editable fields change. After the commit, the lock is released, the table is closed and
    ''' the form is disposed.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Call XUSE(fPCFEIT, "RW")
        Call ApolloAPI.sx_Go(mEncRec)
        If ApolloAPI.sx_Rlock(ApolloAPI.sx_RecNo) = 0 Then
            ApolloAPI.sx_Close()
            MsgBox("Registo em uso por outro utilizador")
            Exit Sub
        End If
        ApolloAPI.sx_PutString("I_DESC_1", sDesc1.Text)
        ApolloAPI.sx_PutString("I_DESC_2", sDesc2.Text)
        ApolloAPI.sx_PutString("I_DESC_3", sDesc3.Text)
        ApolloAPI.sx_PutString("I_DESC_4", sDesc4.Text)
        ' The numeric fields pass their text to sx_PutDouble through implicit conversion, so text
        ' that is not a number raises a conversion error at this point.
        ApolloAPI.sx_PutDouble("I_QUANT", sQuant.Text)
        ApolloAPI.sx_PutString("I_UN", sUn.Text)
        ApolloAPI.sx_PutString("I_EMBALA", sEmbala.Text)
        ApolloAPI.sx_PutString("I_LINHA", sLinha.Text)
        If sKm.Checked = True Then
            ApolloAPI.sx_PutString("I_KM", "K")
        Else
            ApolloAPI.sx_PutString("I_KM", Space(1))
        End If
        ApolloAPI.sx_PutDouble("I_UNIT", sUnit.Text)
        ApolloAPI.sx_PutDouble("I_DESCT", sDesct1.Text)
        ApolloAPI.sx_PutDouble("I_DESCT2", sDesct2.Text)
        ApolloAPI.sx_PutDouble("I_DESCT3", sDesct3.Text)
        ApolloAPI.sx_PutDouble("I_DESCT4", sDesct4.Text)
        ApolloAPI.sx_PutDouble("I_IVA", sTaxaIva.EditText)
        ' "-" when ticked and "+" otherwise, the same mapping xGetItem reads and btnCalc passes to
        ' xCalcItem.
        If sIvaTp.Checked = True Then
            ApolloAPI.sx_PutString("I_IVA_TP", "-")
        Else
            ApolloAPI.sx_PutString("I_IVA_TP", "+")
        End If
        ApolloAPI.sx_PutString("I_REMARKS", sRemarks.Text)
        ApolloAPI.sx_PutDouble("I_PRAZOENT", sPrazoEnt.Text)
        ApolloAPI.sx_Commit()
        ApolloAPI.sx_Unlock(ApolloAPI.sx_RecNo)
        ApolloAPI.sx_Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Steps one record forward in PCFEIT5 order from the current item. Reaching end of file, or
    ''' reaching a record with a different I_NUMBER, both mean the order has no further item; this
    ''' relies on PCFEIT5 keeping each order's items next to each other. On success, mEncRec keeps
    ''' the new record number, and the table is closed before xGetItem reopens it.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' The PCFEIT5 tag is selected before sx_Go, so the skip follows that index and not the
        ' physical order.
        XUSE(fPCFEIT, "SHARE") : ApolloAPI.sx_SetDeleted(-1) : ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFEIT5")) : ApolloAPI.sx_Go(mEncRec) : Call ApolloAPI.sx_Skip(1)
        If ApolloAPI.sx_Eof <> 0 Then
            ApolloAPI.sx_Close()
            MsgBox("Fim da Encomenda")
            Exit Sub
        End If
        If ApolloAPI.sx_GetString("I_NUMBER") <> mNumber Then
            Call ApolloAPI.sx_Close()
            MsgBox("Fim da Encomenda")
            Exit Sub
        End If
        mEncRec = ApolloAPI.sx_RecNo : Call ApolloAPI.sx_Close()
        Call xGetItem(mEncRec)
        ' Refreshes the totals of the whole order after the item has been reloaded.
        Call xCalcEncFor(mNumber)
    End Sub

    ''' <summary>
    ''' Mirrors btnNext_Click, stepping one record back and testing for the beginning of the file
    ''' instead of the end.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        XUSE(fPCFEIT, "SHARE") : ApolloAPI.sx_SetDeleted(-1) : ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFEIT5")) : ApolloAPI.sx_Go(mEncRec) : Call ApolloAPI.sx_Skip(-1)
        If ApolloAPI.sx_Bof <> 0 Then
            ApolloAPI.sx_Close()
            MsgBox("Início da Encomenda")
            Exit Sub
        End If
        If ApolloAPI.sx_GetString("I_NUMBER") <> mNumber Then
            Call ApolloAPI.sx_Close()
            MsgBox("Início da Encomenda")
            Exit Sub
        End If
        mEncRec = ApolloAPI.sx_RecNo : Call ApolloAPI.sx_Close()
        Call xGetItem(mEncRec)
        Call xCalcEncFor(mNumber)
    End Sub

    ''' <summary>
    ''' Locks the text fields and disables the lists and check boxes, so the item can be viewed but
    ''' not edited.
    ''' </summary>
    Function xProtect() As Object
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
        sTaxaIva.Enabled = False
        sIvaTp.Enabled = False
        sRemarks.Locked = True
        sPrazoEnt.Locked = True
        sPrazoEntDt.Locked = True
    End Function

    Function xUnProtect() As Object
        ' The product code stays locked even in edit mode; its tooltip says to delete the item and
        ' add it again to change it.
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
        sTaxaIva.Enabled = True
        sIvaTp.Enabled = True
        sRemarks.Locked = False
        ' sPrazoEntDt stays locked because sPrazoEnt_Change derives it from sPrazoEnt.
        sPrazoEnt.Locked = False
        sDesc1.Focus()
    End Function

    ''' <summary>
    ''' Escape closes the form without saving, Tab sends a Home key press, and every other key is
    ''' passed to xSetKey.
    ''' </summary>
    Private Sub PCFF25_ModItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        ElseIf e.KeyCode = Keys.Tab Then
            SendKeys.Send("{HOME}")
            Exit Sub
        Else
            Call xSetKey(e.KeyCode)
        End If

    End Sub

    ''' <summary>
    ''' Recalculates from the values currently typed in the controls, without touching the database,
    ''' and refreshes the same summary fields as xGetItem using the same formulas.
    ''' </summary>
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        Dim mIvaTp As Object
        ' The tick box maps to the same "-" or "+" sign that btnSave_Click stores in I_IVA_TP.
        mIvaTp = IIf(sIvaTp.Checked, "-", "+")
        Call xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, sTaxaIva.Text, mMoeda, mCambio)
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format((sQuant.Text * sUnit.Text), "###,##0.00")
        sDesconto.Text = Format((sSemDesc.Text - sComDesc.Text), "###,##0.00")
        If mDec = 2 Then
            sUnitCom.Text = Format(If(CDbl(sQuant.Text) = 0, 0, mLiq / sQuant.Text), "###,##0.00")
        Else
            sUnitCom.Text = Format(If(CDbl(sQuant.Text) = 0, 0, mLiq / sQuant.Text), "###,##0.00000")
        End If

    End Sub

    ''' <summary>
    ''' Builds Portuguese help texts and attaches them to the main fields and buttons. sLinha,
    ''' sEmbala, sKm, sIvaTp and the delivery fields get no tooltip.
    ''' </summary>
    Function xSetTooltips() As Object
        Dim MEMO1 As Object, MEMO2 As Object, MEMO3 As Object, MEMO4 As Object, MEMO5 As Object, MEMO6 As Object, MEMO7 As Object, MEMO8 As Object, MEMO9 As Object, MEMO10 As Object
        Dim MEMO11 As Object, MEMO12 As Object, MEMO13 As Object, MEMO14 As Object, MEMO15 As Object, MEMO16 As Object, MEMO17 As Object, MEMO18 As Object, MEMO19 As Object, MEMO20 As Object
        MEMO1 = "O código de produto do item da Encomenda" & Chr(13) & Chr(10) + "Opcionalmente este campo pode ter sido deixado em branco." + Chr(13) + Chr(10) + "Não pode ser modificado (use a opção elimine" + Chr(13) + Chr(10) + "seguido de adicione para «modificar» um item da Encomenda"
        MEMO2 = "O nome do produto"
        MEMO3 = "Continuação do nome ou o código da bobine" + Chr(13) + Chr(10) + "de onde se pretende fazer o corte (no" + Chr(13) + Chr(10) + "caso de um produto tipo cabo)"
        MEMO4 = "Mais informação sobre o produto ou o local onde se encontra" + Chr(13) + Chr(10) + "localizada a bobine de onde se pretende fazer o corte (no" + Chr(13) + Chr(10) + "caso de um produto tipo cabo)"
        MEMO5 = "Mais informação sobre o produto"
        MEMO6 = "Num conjunto de vários produtos alternativos," + Chr(13) + Chr(10) + "um deve ser o Item principal, sendo os outros" + Chr(13) + Chr(10) + "produtos ALTERNATIVOS (que não contam para" + Chr(13) + Chr(10) + "o total da Encomenda"
        MEMO7 = "Quantidade. Tem de ser maior ou igual a zero"
        MEMO8 = "O preço por unidade, sem descontos"
        MEMO9 = "% de desconto 1"
        MEMO10 = "% de desconto 2"
        MEMO11 = "% de desconto 3"
        MEMO12 = "% de desconto 4"
        MEMO13 = "Taxa de IVA a adicionar ao preço do produto"
        MEMO14 = "Campo opcional. Pode indicar Metros, Litros, Horas, etc."
        MEMO15 = "Anotações sobre este item da Encomenda"
        MEMO16 = "Valida, Recalcula e faz Save deste item"
        MEMO17 = "Use este botão para recalcular o item sem fazer Save"
        MEMO18 = "Abandona sem guardar"
        MEMO19 = "O item anterior"
        MEMO20 = "O item seguinte"
        ToolTip1.SetToolTip(sProduct, MEMO1)
        ToolTip1.SetToolTip(sDesc1, MEMO2)
        ToolTip1.SetToolTip(sDesc2, MEMO3)
        ToolTip1.SetToolTip(sDesc3, MEMO4)
        ToolTip1.SetToolTip(sDesc4, MEMO5)
        ToolTip1.SetToolTip(sAlter, MEMO6)
        ToolTip1.SetToolTip(sQuant, MEMO7)
        ToolTip1.SetToolTip(sUnit, MEMO8)
        ToolTip1.SetToolTip(sDesct1, MEMO9)
        ToolTip1.SetToolTip(sDesct2, MEMO10)
        ToolTip1.SetToolTip(sDesct3, MEMO11)
        ToolTip1.SetToolTip(sDesct4, MEMO12)
        ToolTip1.SetToolTip(sTaxaIva, MEMO13)
        ToolTip1.SetToolTip(sUn, MEMO14)
        ToolTip1.SetToolTip(sRemarks, MEMO15)
        ToolTip1.SetToolTip(btnSave, MEMO16)
        ToolTip1.SetToolTip(btnCalc, MEMO17)
        ToolTip1.SetToolTip(btnCancel, MEMO18)
        ToolTip1.SetToolTip(btnPrev, MEMO19)
        ToolTip1.SetToolTip(btnNext, MEMO20)
    End Function

    Private Sub sPrazoEnt_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sPrazoEnt.Change
        ' DateValue drops any time part of the order date before the days are added. sPrazoEntDt
        ' is always derived here and never saved. Text that is not a number leaves it as it was.
        If IsNumeric(sPrazoEnt.Text) Then sPrazoEntDt.Text = DateAdd(DateInterval.Day, Int(sPrazoEnt.Text), DateValue(mDate))
    End Sub

    ''' <summary>
    ''' Any change to discount 1 resets discounts 2 to 4 to zero, and the Refresh calls redraw them
    ''' at once.
    ''' </summary>
    Private Sub sDesct1_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sDesct1.Change
        sDesct2.Text = 0
        sDesct3.Text = 0
        sDesct4.Text = 0
        sDesct2.Refresh()
        sDesct3.Refresh()
        sDesct4.Refresh()
    End Sub

    ''' <summary>
    ''' Focus goes to the first description each time the form is activated, even when that field is
    ''' locked in read-only mode.
    ''' </summary>
    Private Sub PCFF25_ModItem_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        sDesc1.SetFocus()
    End Sub

    Private Sub NicePanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NicePanel1.Click
    End Sub
End Class
