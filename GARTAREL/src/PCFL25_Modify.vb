Imports Apollo.ApolloAPI
Public Class PCFL25_Modify
    Inherits System.Windows.Forms.Form
    Dim i As Integer
    Dim xOriginalUnit As Double
    Dim mIvaTp As String
    Dim mValorOriginal As Double = 0
    ''' <summary>
    ''' Runs once when the form opens. The order document's date is read first because it picks the
    ''' VAT rates offered. The pick lists are filled before xGetItem so that the record's packaging,
    ''' cut and VAT values land on lists that already have rows.
    ''' </summary>
    Private Sub PCFL25_Modify_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xSetTooltips()
        NicePanel1.HeaderText = Trim(mNumber) & " - " & Trim(mCliName)
        ' mStatus still holds the value from before this form loaded. xGetItem re-reads the status
        ' from the item record and applies protection again.
        If mStatus = "C" Then
            xProtect()
            btnSave.Enabled = False
        End If
        Dim mDt
        ' The order header in fPCFECL is opened only to read E_DATE at mPointer1. It is closed
        ' again before any other file is opened.
        xUse(fPCFECL, "SHARE")
        sx_Go(mPointer1)
        mDt = xx_GetDateString("E_DATE")
        sx_Close()
        With sEmbala
            .AllHeaderCaptions = "Embalagem"
            .MaxVisible = 4
            ' Row 0 of each pick list is three blanks, so the user can leave the field empty.
            Dim mSour1(3) As String, i As Integer
            mSour1(0) = "   "
            mSour1(1) = "BOB"
            mSour1(2) = "PEC"
            mSour1(3) = "ROL"
            For i = 0 To 3
                .AddRow()
                .set_ItemText(i, 0, mSour1(i))
            Next
        End With
        With sCorte
            .AllHeaderCaptions = "Corte de"
            .MaxVisible = 4
            Dim mSour1(10) As String, i As Integer
            mSour1(0) = "   "
            mSour1(1) = "B16"
            mSour1(2) = "B14"
            mSour1(3) = "B13"
            mSour1(4) = "B12"
            mSour1(5) = "B10"
            mSour1(6) = "B08"
            mSour1(7) = "B06"
            mSour1(8) = "PEC"
            mSour1(9) = "ROL"
            For i = 0 To 9
                .AddRow()
                .set_ItemText(i, 0, mSour1(i))
            Next
        End With
        With sUn
            .AllHeaderCaptions = "Unidades"
            .MaxVisible = 5
            Dim mSour1(4) As String, i As Integer
            mSour1(0) = "   "
            mSour1(1) = "Mts"
            mSour1(2) = "Km "
            mSour1(3) = "Lts"
            mSour1(4) = "Hr "
            For i = 0 To 4
                .AddRow()
                .set_ItemText(i, 0, mSour1(i))
            Next
        End With
        ' In Portugal the rates depend on the order date. A date from mIva6Changed up to, but not
        ' including, mIva7Changed gets a top rate of 21. Any other date gets 23. Spain and "MAD"
        ' have their own fixed sets, and every other country gets four zero rows.
        With sTaxaIva
            .AllHeaderCaptions = "Taxas de IVA"
            .MaxVisible = 4
            Dim mSour1(3) As String, i As Integer
            If mUserCountry = "POR" Then
                If DateValue(mDt) >= mIva6Changed And DateValue(mDt) < mIva7Changed Then
                    mSour1(0) = 0
                    mSour1(1) = 6
                    mSour1(2) = 13
                    mSour1(3) = 21
                Else
                    mSour1(0) = 0
                    mSour1(1) = 6
                    mSour1(2) = 13
                    mSour1(3) = 23
                End If
                ' For Portugal the edit text starts at the top rate. xGetItem later replaces it
                ' with the item's stored I_IVA.
                .EditText = mSour1(3) 'In Portugal
            ElseIf mUserCountry = "SPA" Then
                mSour1(0) = 0
                mSour1(1) = 7
                mSour1(2) = 16
                mSour1(3) = 20
            ElseIf mUserCountry = "MAD" Then
                mSour1(0) = 0
                mSour1(1) = 5
                mSour1(2) = 13
                mSour1(3) = 0
            Else
                mSour1(0) = 0
                mSour1(1) = 0
                mSour1(2) = 0
                mSour1(3) = 0
            End If
            For i = 0 To 3
                .AddRow()
                .set_ItemText(i, 0, mSour1(i))
            Next
        End With
        ' The price and cost boxes ignore the Windows regional settings. They use the
        ' application's own decimal symbol and separator, and show mDec decimals.
        With sUnit
            .NumberDetectRegionalOptions = False
            .NumberDigitGroupingSymbol = "~"
            .NumberDecimalSymbol = mDecSym
            .NumberDigitGroupingSymbol = mDecSep
            .NumberOfDecimalDigits = mDec
        End With
        With sCusto
            .NumberDetectRegionalOptions = False
            .NumberDigitGroupingSymbol = "~"
            .NumberDecimalSymbol = mDecSym
            .NumberDigitGroupingSymbol = mDecSep
            .NumberOfDecimalDigits = mDec
        End With
        ' xGetItem sets sKm from the record's I_KM. The check below runs after it, so for this
        ' mContrib value the box always shows ticked, whatever the record holds.
        xGetItem(mIclRec)
        If Trim(mContrib) = "502884347" Then
            sKm.Checked = True
        End If
    End Sub
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Loads the item record at the given record number into the form and the shared fields, then
    ''' fills the price and totals area. xCalcItem is called as soon as the amounts are read. mLiq,
    ''' mIvaAmt and mValComIva are read from its results further down. btnNext and btnPrev reuse
    ''' this method to move between the lines of an order.
    ''' </summary>
    Public Function xGetItem(ByVal mIclRec As Object) As Object
        Dim mDoc_DT As Object
        xUse(fPCFICL, "SHARE")
        sx_Go(mIclRec)
        mNumber = sx_GetString("I_NUMBER")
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
        ' The net value, VAT amount and total are worked out from the stored amounts. The screen
        ' boxes are filled only after this call.
        xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)
        sProduct.Text = sx_GetString("I_PRODUCT")
        mProduct = sx_GetString("I_PRODUCT")
        sLinha.Text = sx_GetString("I_LINHA")
        sDesc1.Text = sx_GetString("I_DESC_1")
        sDesc2.Text = sx_GetString("I_DESC_2")
        sDesc3.Text = sx_GetString("I_DESC_3")
        sDesc4.Text = sx_GetString("I_DESC_4")
        sQuant.Text = mQuant
        sUn.Text = sx_GetString("I_UN")
        sEmbala.EditText = sx_GetString("I_EMBALA")
        sCorte.EditText = sx_GetString("I_CORTE")
        ' xOriginalUnit keeps the stored unit price. On save it is compared with the price box to
        ' detect a price change.
        sUnit.Text = mUnit
        xOriginalUnit = mUnit
        If sx_GetString("I_KM") = "K" Then
            sKm.Checked = True
        Else
            sKm.Checked = False
        End If
        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4
        sTaxaIva.Text = mTaxaIva
        sCusto.Text = sx_GetDouble("I_CUSTO")
        sTaxaIva.EditText = sx_GetDouble("I_IVA")
        ' I_IVA_TP holds "-" or "+". The checkbox is ticked only for "-", and btnSave_Click writes
        ' it back the same way.
        If sx_GetString("I_IVA_TP") = "-" Then
            sIvaTp.Checked = True
        Else
            sIvaTp.Checked = False
        End If
        sNotes.Text = sx_GetString("I_REMARKS")
        sDoc.Text = sx_GetString("I_DOC")
        sDocDt.Text = xx_GetDateString("I_DOC_DT")
        sEncDt.Text = xx_GetDateString("I_DATE")
        sPrevDt.Text = xx_GetDateString("I_PREVISTA")
        Dim mC6 = sx_GetDouble("I_ENTREGUE")
        sEntregue.Text = mC6
        ' Quantity still to deliver is ordered minus delivered. For example, 10 ordered with 4
        ' delivered shows 6.
        Dim mC11 = mQuant - mC6
        sFalta.Text = mC11
        mIclRec = sx_RecNo()
        sx_Close()
        ' The product's six sale prices come from the product file by the PCFPRO1 index. mUnit is
        ' reused here, so after this point it holds list price 1, not the item's own price. A
        ' blank or unknown product shows zeros in P1 to P6.
        xUse(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_Seek(mProduct)
        If sx_Eof() = False Then
            mUnit = sx_GetDouble("P_VEN1E")
            mUnit2 = sx_GetDouble("P_VEN2E")
            mUnit3 = sx_GetDouble("P_VEN3E")
            mUnit4 = sx_GetDouble("P_VEN4E")
            mUnit5 = sx_GetDouble("P_VEN5E")
            mUnit6 = sx_GetDouble("P_VEN6E")
        Else
            mUnit = 0
            mUnit2 = 0
            mUnit3 = 0
            mUnit4 = 0
            mUnit5 = 0
            mUnit6 = 0
        End If
        sx_Close()
        P1.Text = mUnit
        P2.Text = mUnit2
        P3.Text = mUnit3
        P4.Text = mUnit4
        P5.Text = mUnit5
        P6.Text = mUnit6
        ' The gross value is quantity times unit price before discounts. The discount shown is
        ' gross minus net. Profit is net minus cost times quantity. Each value is formatted, then
        ' read back with CDbl for the next step, so each depends on the one before.
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format(CDbl(sQuant.Text) * CDbl(sUnit.Text), "###,##0.00")
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")
        sLucro.Text = Format((CDbl(sComDesc.Text) - (CDbl(sCusto.Text) * CDbl(sQuant.Text))), "###,##0.00")
        ' The net price per unit is 0 when the quantity is 0, which avoids dividing by zero. It
        ' shows 2 decimals when mDec is 2, and 5 otherwise.
        If mDec = 2 Then
            sUnitCom.Text = Format(If(CDbl(sQuant.Text) = 0, 0, mLiq / CDbl(sQuant.Text)), "###,##0.00")
        Else
            sUnitCom.Text = Format(If(CDbl(sQuant.Text) = 0, 0, mLiq / CDbl(sQuant.Text)), "###,##0.00000")
        End If
        sIVAValue.Text = Format(mIvaAmt, "###,##0.00")
        sTotal.Text = Format(mValComIva, "###,##0.00")
        ' mValorOriginal is the item's total with VAT as loaded. The credit check on save
        ' subtracts it from the balance together with the new total.
        mValorOriginal = mValComIva
        xCalcDescontos()
        ' A closed item ("C") is always read-only. Otherwise editing and saving are allowed only
        ' when the shared mFunction is "Modify Item".
        If mStatus = "C" Then
            xProtect()
            btnSave.Enabled = False
        Else
            If mFunction = "Modify Item" Then
                btnSave.Enabled = True
                xUnProtect()
            Else
                btnSave.Enabled = False
                xProtect()
            End If
        End If
        Return mDoc_DT
    End Function
    ''' <summary>
    ''' Recalculates the item from the screen, validates it and asks for confirmations. It may run a
    ''' credit limit check, then writes the record and closes the form. Each early exit re-enables
    ''' btnSave, except the refused credit authorisation, which leaves it as it was.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The cost per unit is captured before xCalcItem runs. It is compared later with
        ' mUnitAfterDiscount for the below-cost warning.
        Dim mChkUnit As Object = CDbl(sCusto.Text)
        xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text,
        mIvaTp, sTaxaIva.EditText, mMoeda, mCambio)
        ' mChkValComIva is the item's new total with VAT, taken from the call just above.
        Dim mChkValComIva = mValComIva
        mErrosTexto = ""
        Dim mChkEmbala As Object
        Dim mChkCorte As Object
        ' The packaging and cut rules below apply only when mContrib, trimmed, equals this fixed
        ' value. Every message is collected in mErrosTexto and shown together.
        If Trim(mContrib) = "502884347" Then
            mChkEmbala = sEmbala.EditText
            If (Trim(mChkEmbala) <> "") And (mChkEmbala <> "BOB") And (mChkEmbala <> "PEC") And (mChkEmbala <> "ROL") Then
                mErrosTexto = mErrosTexto & vbCrLf & "Embalagem tem de ser BOB, PEC, ROL ou espaço"
            End If
        End If
        If Trim(mContrib) = "502884347" Then
            mChkCorte = Trim(sCorte.EditText)
            ' InStr returns 1 when it searches for an empty string, so a blank cut is rejected
            ' with its own test. With BOB packaging, "B14" gives InStr 0 and is rejected, while
            ' "B16" is found and passes.
            If ((mChkEmbala = "BOB") And (InStr("B13_B16", mChkCorte) = 0 Or mChkCorte = "")) Then
                mErrosTexto = mErrosTexto & vbCrLf & "Origem do Corte tem de ser B13 ou B16"
            End If
        End If
        If Trim(mContrib) = "502884347" Then
            mChkCorte = Trim(sCorte.EditText)
            ' The cut is checked as a substring of the joined list of codes. A blank cut passes
            ' this check because of the length test.
            If Len(Trim(mChkCorte)) > 0 And InStr("B16_B14_B13_B12_B10_B08_B06_PEC_ROL", mChkCorte) = 0 Then
                mErrosTexto = mErrosTexto & vbCrLf & "Origem do Corte inválido"
            End If
        End If
        If mErrosTexto <> "" Then
            MsgBox(mErrosTexto, MsgBoxStyle.Critical)
            mErrosTexto = ""
            btnSave.Enabled = True
            Exit Sub
        End If
        ' Each confirmation below lets the user carry on with Yes. No keeps the form open with
        ' Save enabled.
        If Trim(sProduct.Text) = "" And sUnit.Text = 0 Then
            If MsgBox("Sem código de produto e preço zero?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                btnSave.Enabled = True
                Exit Sub
            End If
        Else
            If sUnit.Text = 0 Then
                If MsgBox("Preço unitário igual a zero ?!", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                    btnSave.Enabled = True
                    Exit Sub
                End If
            End If
        End If
        If sTaxaIva.EditText = 0 Then
            If MsgBox("Taxa de IVA igual a zero ?!", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                btnSave.Enabled = True
                Exit Sub
            End If
        End If
        ' mUnitAfterDiscount is compared with the unit cost captured at the start.
        If mUnitAfterDiscount < mChkUnit Then
            If MsgBox("Venda inferior ao custo ?!", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                btnSave.Enabled = True
                Exit Sub
            End If
        End If
        If Trim(mContrib) = "502884347" Then
            ' The price box is compared with the price loaded by xGetItem. The user confirms any
            ' change before saving.
            If Not (sUnit.Text = xOriginalUnit) Then
                If MsgBox("Preço de Venda foi alterado! Confirma o novo Preço?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                    btnSave.Enabled = True
                    Exit Sub
                End If
            End If
        End If
        Dim mChkChangesBalance
        ' The credit check runs at most once while mAlreadyAsked stays False. It also needs
        ' warnings turned on (mWarnings "S") and a client code other than "99999999". A granted
        ' authorisation sets mAlreadyAsked, so later saves skip the check.
        If mAlreadyAsked = False Then
            If mWarnings = "S" And mCliCode <> "99999999" Then
                mBalance = mBalance1 = mBalance2 = 0
                xBalance(mCliCode)
                mChkChangesBalance = xEncOpen(mNumber, mCliCode)
                xCalcEncCli(mNumber)
                If Trim(mContrib) = "502884347" Then
                    ' For example, with balance 1000, open-order changes 200, order total 500,
                    ' original item 100 and new item 150, the total is 1000 + 200 + 500 - 100 -
                    ' 150 = 1450, rounded to 2 decimals.
                    mBalTotal = Round(mBalance2 + mChkChangesBalance + mTotComIva - mValorOriginal - mChkValComIva, 2)
                    If mPlafInt2 = 0 Then 'No extra Plafond
                        ' Without an extra plafond the limit is plafond 2 raised by 15 percent.
                        ' (15 + 100) / 100 gives a factor of 1.15, so a plafond of 2000 allows up
                        ' to 2300.
                        Dim mFactor
                        mFactor = 15
                        mFactor = (mFactor + 100) / 100
                        mLimite = mPlafond2 * mFactor

                        If mBalTotal > mLimite Then
                            ' mVal1, mVal2 and mMsg are filled before the password dialog opens.
                            ' After the dialog closes, mAutorizado decides whether the save goes
                            ' on.
                            mVal1 = mBalTotal
                            mVal2 = mLimite
                            mMsg = "O Cliente " & Trim(mCliCode) & " excedeu o Limite de Crédito 2 standard em mais de " & mFactor & "%"
                            mAutorizado = False
                            Dim mGiro As New PCFSYS_Pede_Password
                            mGiro.ShowDialog()
                            If mAutorizado = False Then
                                Exit Sub
                            Else
                                mAlreadyAsked = True
                            End If
                        End If
                    Else ' With extra Plafond
                        ' With an extra plafond the limit is the plain sum, for example 2000 + 500
                        ' = 2500, and no percentage is added.
                        mLimite = (mPlafond2 + mPlafInt2)
                        If mBalTotal > mLimite Then
                            mVal1 = mBalTotal
                            mVal2 = mLimite
                            mMsg = "O Cliente " & Trim(mCliCode) & " excedeu o Limite de Crédito 2 standard mais o Plafond Extra"
                            mAutorizado = False
                            Dim mGiro As New PCFSYS_Pede_Password
                            mGiro.ShowDialog()
                            If mAutorizado = False Then
                                Exit Sub
                            Else
                                mAlreadyAsked = True
                            End If
                        End If
                    End If
                Else
                    ' For this branch, the general balance and plafond replace the "2" values.
                    ' With no extra plafond the limit is the plafond itself, with no margin.
                    mBalTotal = Round(mBalance + mChkChangesBalance + mTotComIva - mValorOriginal - mChkValComIva, 2)
                    If mPlafInt = 0 Then 'No extra Plafond
                        mLimite = mPlafond
                        If mBalTotal > mLimite Then
                            mVal1 = mBalTotal
                            mVal2 = mLimite
                            mMsg = "O Cliente " & Trim(mCliCode) & " excedeu o Limite de Crédito standard"
                            mAutorizado = False
                            Dim mGiro As New PCFSYS_Pede_Password
                            mGiro.ShowDialog()
                            If mAutorizado = False Then
                                Exit Sub
                            Else
                                mAlreadyAsked = True
                            End If
                        End If
                    Else ' With extra Plafond
                        mLimite = mPlafond + mPlafInt
                        If mBalTotal > mLimite Then
                            mVal1 = mBalTotal
                            mVal2 = mLimite
                            mMsg = "O Cliente " & Trim(mCliCode) & " excedeu o Limite de Crédito standard mais o Plafond Extra"
                            mAutorizado = False
                            Dim mGiro As New PCFSYS_Pede_Password
                            mGiro.ShowDialog()
                            If mAutorizado = False Then
                                Exit Sub
                            Else
                                mAlreadyAsked = True
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' The item file is opened for read/write and the record is locked before any field is
        ' written. The Catch unlocks and closes the file before rethrowing, so a failed write
        ' leaves no lock held.
        xUse(fPCFICL, "RW")
        sx_Go(mIclRec)
        sx_Rlock(sx_RecNo())
        Try
        sx_PutString("I_DESC_1", sDesc1.Text)
        sx_PutString("I_DESC_2", sDesc2.Text)
        sx_PutString("I_DESC_3", sDesc3.Text)
        sx_PutString("I_DESC_4", sDesc4.Text)
        sx_PutDouble("I_QUANT", CDbl(sQuant.Text))
        sx_PutString("I_UN", sUn.Text)
        ' I_KM is stored as "K" when ticked, and as a single space otherwise.
        If sKm.Checked = True Then
            sx_PutString("I_KM", "K")
        Else
            sx_PutString("I_KM", Space(1))
        End If
        sx_PutDouble("I_UNIT", CDbl(sUnit.Text))
        sx_PutDouble("I_DESCT", CDbl(sDesct1.Text))
        sx_PutDouble("I_DESCT2", CDbl(sDesct2.Text))
        sx_PutDouble("I_DESCT3", CDbl(sDesct3.Text))
        sx_PutDouble("I_DESCT4", CDbl(sDesct4.Text))
        sx_PutDouble("I_IVA", CDbl(sTaxaIva.EditText))
        sx_PutDouble("I_CUSTO", CDbl(sCusto.Text))
        If sIvaTp.Checked = True Then
            sx_PutString("I_IVA_TP", "-")
        Else
            sx_PutString("I_IVA_TP", "+")
        End If
        sx_PutString("I_REMARKS", sNotes.Text)
        ' Every save sets the status to "A", whatever it was before.
        sx_PutString("I_STATUS", "A")
        sx_PutString("I_DOC", sDoc.Text)
        sx_PutDateString("I_DOC_DT", sDocDt.Text)
        sx_PutDateString("I_PREVISTA", sPrevDt.Text)
        sx_PutString("I_EMBALA", sEmbala.EditText)
        sx_PutString("I_CORTE", sCorte.EditText)
        sx_PutDouble("I_ENTREGUE", CDbl(sEntregue.Text))
        ' The commit comes before the unlock, so the changes are written while the lock is still
        ' held.
        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()
        Catch
            sx_Unlock(sx_RecNo())
            sx_Close()
            Throw
        End Try
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Moves to the next line of the same order in PCFICL5 order. It stops with a message at the
    ''' end of the file, or at the first record whose I_NUMBER differs from mNumber. mIclRec changes
    ''' only after a valid move, and then the form and the order totals are reloaded.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.Click
        xUse(fPCFICL, "SHARE")
        sx_SetDeleted(True)
        sx_SetOrder(sx_TagArea("PCFICL5"))
        sx_Go(mIclRec)
        sx_Skip(1)
        If sx_Eof() Then
            sx_Close()
            MsgBox("Fim da Encomenda")
            Exit Sub
        End If
        If sx_GetString("I_NUMBER") <> mNumber Then
            sx_Close()
            MsgBox("Fim da Encomenda")
            Exit Sub
        End If
        mIclRec = sx_RecNo()
        sx_Close()
        xGetItem(mIclRec)
        xCalcEncCli(mNumber)
    End Sub
    ''' <summary>
    ''' Mirrors btnNext_Click, stepping back one record. It stops at the start of the file or when
    ''' the order number changes.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        xUse(fPCFICL, "SHARE")
        sx_SetDeleted(True)
        sx_SetOrder(sx_TagArea("PCFICL5"))
        sx_Go(mIclRec)
        sx_Skip(-1)
        If sx_Bof() Then
            sx_Close()
            MsgBox("Início da Encomenda")
            Exit Sub
        End If
        If sx_GetString("I_NUMBER") <> mNumber Then
            sx_Close()
            MsgBox("Início da Encomenda")
            Exit Sub
        End If
        mIclRec = sx_RecNo()
        sx_Close()
        xGetItem(mIclRec)
        xCalcEncCli(mNumber)

    End Sub
    ''' <summary>
    ''' Makes every input read-only. Text boxes are locked and list or check controls are disabled,
    ''' so values stay visible but cannot be changed.
    ''' </summary>
    Public Function xProtect() As Object
        sProduct.Locked = True
        sDesc1.Locked = True
        sDesc2.Locked = True
        sDesc3.Locked = True
        sDesc4.Locked = True
        sQuant.Locked = True
        sUn.Enabled = False
        sEmbala.Enabled = False
        sCorte.Enabled = False
        sUnit.Locked = True
        sKm.Enabled = False
        sDesct1.Locked = True
        sDesct2.Locked = True
        sDesct3.Locked = True
        sDesct4.Locked = True
        sCusto.Locked = True
        sTaxaIva.Enabled = False
        sIvaTp.Enabled = False
        sNotes.Locked = True
        sDoc.Locked = True
        sDocDt.Locked = True
        sEncDt.Locked = True
        sPrevDt.Locked = True
        sEntregue.Locked = True
        sFalta.Locked = True
    End Function
    Public Function xUnProtect() As Object
        ' The product code stays locked even in edit mode. To change a product the line is removed
        ' and added again. sFalta also stays locked because it is always quantity minus delivered,
        ' and sEncDt is left as xProtect set it.
        sProduct.Locked = True
        sDesc1.Locked = False
        sDesc2.Locked = False
        sDesc3.Locked = False
        sDesc4.Locked = False
        sQuant.Locked = False
        sUn.Enabled = True
        sEmbala.Enabled = True
        sCorte.Enabled = True
        sUnit.Locked = False
        sKm.Enabled = True
        sDesct1.Locked = False
        sDesct2.Locked = False
        sDesct3.Locked = False
        sDesct4.Locked = False
        sCusto.Locked = False
        sTaxaIva.Enabled = True
        sIvaTp.Enabled = True
        sNotes.Locked = False
        sDoc.Locked = False
        sDocDt.Locked = False
        sPrevDt.Locked = False
        sEntregue.Locked = False
        sFalta.Locked = True
        sDesc1.Focus()
    End Function
    ''' <summary>
    ''' Escape closes without saving. Enter and Down move to the next control, and Up moves to the
    ''' previous one with Shift+Tab.
    ''' </summary>
    Private Sub PCFL25_Modify_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        ElseIf e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If
    End Sub
    ''' <summary>
    ''' Repeats the calculation and display steps of xGetItem from the current screen values. It
    ''' refreshes the discount tooltips and writes nothing to the file.
    ''' </summary>
    Private Sub btnCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, _
        mIvaTp, sTaxaIva.Text, mMoeda, mCambio)
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format(CDbl(sQuant.Text) * CDbl(sUnit.Text), "###,##0.00")
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")
        sLucro.Text = Format((CDbl(sComDesc.Text) - (CDbl(sCusto.Text) * CDbl(sQuant.Text))), "###,##0.00")
        If mDec = 2 Then
            sUnitCom.Text = Format(If(CDbl(sQuant.Text) = 0, 0, mLiq / CDbl(sQuant.Text)), "###,##0.00")
        Else
            sUnitCom.Text = Format(If(CDbl(sQuant.Text) = 0, 0, mLiq / CDbl(sQuant.Text)), "###,##0.00000")
        End If
        sIVAValue.Text = Format(mIvaAmt, "###,##0.00")
        sTotal.Text = Format(mValComIva, "###,##0.00")
        xCalcDescontos()
    End Sub
    Public Function xSetTooltips() As Object
        Dim mText01 = "O código de produto do item encomendado." & vbCrLf & _
        "Opcionalmente este campo pode ter sido deixado em branco." & vbCrLf & _
        "Não pode ser modificado (use a opção elimine" & vbCrLf & _
        "seguido de adicione para «modificar» um item da encomenda."
        Dim mText02 = "O nome do produto"
        Dim mText03 = "Continuação do nome ou o código da bobine" & vbCrLf & _
        "de onde se pretende fazer o corte (no" & vbCrLf & _
        "caso de um produto tipo cabo)"
        Dim mText04 = "Mais informação sobre o produto ou o local onde se encontra" & vbCrLf & _
        "localizada a bobine de onde se pretende fazer o corte (no" & vbCrLf & _
        "caso de um produto tipo cabo)"
        Dim mText05 = "Mais informação sobre o produto"
        Dim mText06 = "Quantidade. Tem de ser maior ou igual a zero"
        Dim mText07 = "O preço por unidade, sem descontos"
        Dim mText08 = "% de desconto 1"
        Dim mText09 = "% de desconto 2"
        Dim mText10 = "% de desconto 3"
        Dim mText11 = "% de desconto 4"
        Dim mText12 = "Taxa de IVA a adicionar ao preço do produto"
        Dim mText13 = "Campo opcional. Pode indicar Metros, Litros, Horas, etc."
        Dim mText14 = "Preço unitário de custo (se for conhecido)"
        Dim mText15 = "Anotações sobre este item da encomenda"
        Dim mText16 = "O número da Guia/Fatura onde este item foi fornecido" & vbCrLf & _
        "(no caso de entregas multiplas indica o número do último" & vbCrLf & _
        "documento on de foi feita uma entrega)"
        Dim mText17 = "A data da Guia/Fatura"
        Dim mText18 = "A data em que o item foi adicionado à encomenda"
        Dim mText19 = "Data prevista para entrega deste produto"
        Dim mText20 = "Quantidade entregue até à data"
        Dim mText21 = "A quatidade que falta entregar"
        Dim mText22 = "Valida, Recalcula e faz Save deste item"
        Dim mText23 = "Use este botão para recalcular o item sem fazer Save"
        Dim mText24 = "Abandona sem guardar"
        Dim mText25 = "O item anterior"
        Dim mText26 = "O item seguinte"
        ToolTip1.SetToolTip(sProduct, mText01)
        ToolTip1.SetToolTip(sDesc1, mText02)
        ToolTip1.SetToolTip(sDesc2, mText03)
        ToolTip1.SetToolTip(sDesc3, mText04)
        ToolTip1.SetToolTip(sDesc4, mText05)
        ToolTip1.SetToolTip(sQuant, mText06)
        ToolTip1.SetToolTip(sUnit, mText07)
        ToolTip1.SetToolTip(sDesct1, mText08)
        ToolTip1.SetToolTip(sDesct2, mText09)
        ToolTip1.SetToolTip(sDesct3, mText10)
        ToolTip1.SetToolTip(sDesct4, mText11)
        ToolTip1.SetToolTip(sTaxaIva, mText12)
        ToolTip1.SetToolTip(sUn, mText13)
        ToolTip1.SetToolTip(sCusto, mText14)
        ToolTip1.SetToolTip(sNotes, mText15)
        ToolTip1.SetToolTip(sDoc, mText16)
        ToolTip1.SetToolTip(sDocDt, mText17)
        ToolTip1.SetToolTip(sEncDt, mText18)
        ToolTip1.SetToolTip(sPrevDt, mText19)
        ToolTip1.SetToolTip(sEntregue, mText20)
        ToolTip1.SetToolTip(sFalta, mText21)
        ToolTip1.SetToolTip(btnSave, mText22)
        ToolTip1.SetToolTip(btnCalc, mText23)
        ToolTip1.SetToolTip(btnCancel, mText24)
        ToolTip1.SetToolTip(btnPrev, mText25)
        ToolTip1.SetToolTip(btnNext, mText26)
    End Function
    Private Sub sDesc1_Change(ByVal sender As Object, ByVal e As System.EventArgs)
        sDesct2.Text = 0
        sDesct3.Text = 0
        sDesct4.Text = 0
        sDesct2.Refresh()
        sDesct3.Refresh()
        sDesct4.Refresh()
    End Sub
    Private Sub PCFL25_Modify_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        NicePanel1.Focus()
        sDesc1.SetFocus()
        ' Four tabs are sent after focusing sDesc1, so the focus ends on a later control in the
        ' tab order.
        SendKeys.Send(vbTab & vbTab)
        SendKeys.Send(vbTab & vbTab)
    End Sub
    ''' <summary>
    ''' Sets a tooltip on each list price box with how far the net unit price lies below that price.
    ''' For example, a net unit of 8 against P1 = 10 gives 100 - 8 * 100 / 10 = 20, shown as "20%".
    ''' A price of zero or less shows "0.0" and avoids dividing by zero. sUnitCom and P1 to P6 must
    ''' already hold numbers, so this runs after they are filled.
    ''' </summary>
    Public Function xCalcDescontos() As Object
        Dim mText01 = IIf(CDbl(P1.Text) > 0, CStr(Round(100 - (CDbl(sUnitCom.Text) * 100 / CDbl(P1.Text)), 2)) & "%", "0.0")
        Dim mText02 = IIf(CDbl(P2.Text) > 0, CStr(Round(100 - (CDbl(sUnitCom.Text) * 100 / CDbl(P2.Text)), 2)) & "%", "0.0")
        Dim mText03 = IIf(CDbl(P3.Text) > 0, CStr(Round(100 - (CDbl(sUnitCom.Text) * 100 / CDbl(P3.Text)), 2)) & "%", "0.0")
        Dim mText04 = IIf(CDbl(P4.Text) > 0, CStr(Round(100 - (CDbl(sUnitCom.Text) * 100 / CDbl(P4.Text)), 2)) & "%", "0.0")
        Dim mText05 = IIf(CDbl(P5.Text) > 0, CStr(Round(100 - (CDbl(sUnitCom.Text) * 100 / CDbl(P5.Text)), 2)) & "%", "0.0")
        Dim mText06 = IIf(CDbl(P6.Text) > 0, CStr(Round(100 - (CDbl(sUnitCom.Text) * 100 / CDbl(P6.Text)), 2)) & "%", "0.0")
        ToolTip1.SetToolTip(P1, mText01)
        ToolTip1.SetToolTip(P2, mText02)
        ToolTip1.SetToolTip(P3, mText03)
        ToolTip1.SetToolTip(P4, mText04)
        ToolTip1.SetToolTip(P5, mText05)
        ToolTip1.SetToolTip(P6, mText06)
    End Function

    Private Sub sEmbala_SelChange(sender As Object, ByVal e As System.EventArgs) Handles sEmbala.SelChange
        ' PEC packaging forces the cut to PEC. Any other choice clears the cut, so the user picks
        ' it again.
        If sEmbala.EditText = "PEC" Then
            sCorte.EditText = "PEC"
        Else
            sCorte.EditText = ""
        End If
        sCorte.Refresh()
    End Sub

    Private Sub sDesct1_Change(sender As Object, ByVal e As System.EventArgs) Handles sDesct1.Change
        ' A cleared discount 1 becomes 0, so CDbl can read it later. Any change to discount 1
        ' resets discounts 2 to 4 to 0, so they are re-entered after it.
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

End Class
