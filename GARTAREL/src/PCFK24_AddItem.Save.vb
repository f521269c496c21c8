' Handles the item-entry form of a quote. A product code entered by Enter or Tab fills the form
' from the product table and an ecovalor table. btnCalc and btnSave recompute totals through
' xCalcItem, and btnSave then runs a chain of confirmations and writes one new row to the item
' table. The lookup sets module values such as mPmc, mEcovalorUnit, xOriginalUnit and the
' discounts, which the save later checks and stores. Each database step opens a table with XUSE
' and closes it with sx_Close before another is opened, since the sx_ calls name no table.
Imports System.Data.SqlClient
Imports Apollo.ApolloAPI
Imports C1.Win.C1FlexGrid
Partial Public Class PCFK24_AddItem
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates and stores one quote line. The button is disabled at once so a second click cannot
    ''' append a duplicate row. Every early exit and the Catch re-enable it, while a successful save
    ''' disposes the form instead.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        btnSave.Enabled = False
        Try

        ' mIvaTp is forced to "+" before recalculating, and the same value is written to I_IVA_TP,
        ' so a saved line carries "+" whatever value btnCalc used.
        mIvaTp = "+"
        ' xCalcItem is expected to leave mLiq and mUnitAfterDiscount set; the totals below and the
        ' below-cost check further down read them.
        Call xCalcItem(CDbl(sQuant.Text), CDbl(sUnit.Text), CDbl(sDesct1.Text), CDbl(sDesct2.Text), CDbl(sDesct3.Text), CDbl(sDesct4.Text), mIvaTp, CDbl(sTaxaIva.EditText), mMoeda, mCambio)


        sComDesc.Text = Format(mLiq, "###,##0.00")

        ' Gross is quantity times unit price, and discount is gross minus net. Example: 10 units
        ' at 5.00 with a net of 45.00 give gross 50.00 and discount 5.00.
        sSemDesc.Text = Format(CDbl(sQuant.Text) * CDbl(sUnit.Text), "###,##0.00")
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")
        ' Profit is net minus unit cost times quantity, so net 45.00 with cost 3.00 and quantity
        ' 10 gives 15.00. The net is reparsed from its formatted text, so it is already rounded to
        ' two decimals.
        sLucro.Text = Format(CDbl(sComDesc.Text) - CDbl(sCusto.Text) * CDbl(sQuant.Text), "###,##0.00")
        ' An mDec of 5 shows the discounted unit price with five decimals; any other value shows
        ' two.
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
        End If
        ' The I_KM flag is "K" when sKm is checked and a single space otherwise; it may still be
        ' cleared before it is written.
        Dim mKm
        If sKm.Checked Then
            mKm = "K"
        Else
            mKm = Space(1)
        End If
        ' xEditAddIcl reports problems through mErrosTexto. Any non-empty text aborts the save and
        ' is then cleared, so the next attempt starts fresh.
        Call xEditAddIcl()
        If mErrosTexto <> "" Then
            MsgBox(mErrosTexto, MsgBoxStyle.Critical)
            mErrosTexto = ""
            btnSave.Enabled = True
            Exit Sub
        End If
        '   Prepara
        If Trim(sProduct.Text) = "" And CDbl(sUnit.Text) = 0 Then
            If MsgBox("Sem código de produto e preço zero?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                btnSave.Enabled = True
                Exit Sub
            End If
        Else
            If CDbl(sUnit.Text) = 0 Then
                If MsgBox("Preço unitário igual a zero ?!", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                    btnSave.Enabled = True
                    Exit Sub
                End If
            End If
        End If
        ' Selling below mPmc, the cost loaded at lookup, needs the password dialog, which sets
        ' mAutorizado. mVal1 and mVal2 hand the two prices to it, and mAlreadyAsked is set once
        ' authorisation is given.
        If mUnitAfterDiscount < mPmc Then
            mAutorizado = False
            mMsg =
            "Preço de Venda inferior ao Preço de Custo"
            mVal1 = mPmc
            mVal2 = mUnitAfterDiscount
            Dim f As New PCFSYS_Pede_Password
            f.ShowDialog()
            If mAutorizado = False Then
                btnSave.Enabled = True
                Exit Sub
            Else
                mAlreadyAsked = True
            End If
        End If
        ' For this one mContrib value only, a unit price that differs from the one loaded at
        ' lookup (xOriginalUnit) must be confirmed.
        If Trim(mContrib) = "502884347" And CDbl(sUnit.Text) <> xOriginalUnit Then
            If MsgBox("Preço de Custo foi alterado! Confirma Preço?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                btnSave.Enabled = True
                Exit Sub
            End If
        End If
        If CDbl(sCusto.Text) = 0 Then
            If MsgBox("Preço de Custo igual a zero! Aceita?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                btnSave.Enabled = True
                Exit Sub
            End If
        End If
        ' Every rejection happens before this point, so a cancelled line never appends a row. The
        ' order append, lock, write fields, commit, unlock, close must be kept. The delivery days
        ' are converted first, so a value that is not a number stops the save before the append.
        Dim mPrazo As Double = CDbl(sPrazoEnt.Text)
        ' The table is opened read-write for the append. The new row is filled field by field
        ' before the single commit.
        Call XUSE(fPCFITE, "RW")
        sx_AppendBlank()
        sx_Rlock(sx_RecNo)
        Call sx_PutString("I_ORCAM", mNumber)
        Call sx_PutString("I_CLIENT", mCliCode)
        Call sx_PutString("I_PRODUCT", sProduct.Text)
        Call sx_PutString("I_DESC_1", sDesc1.Text)
        Call sx_PutString("I_DESC_2", sDesc2.Text)
        Call sx_PutString("I_DESC_3", sDesc3.Text)
        Call sx_PutString("I_DESC_4", sDesc4.Text)
        Call sx_PutString("I_LINHA", mLinha)
        Call sx_PutDouble("I_PRAZOENT", mPrazo)
        ' A checked sAlter marks the line type "*"; otherwise it is "N".
        If sAlter.Checked Then
            Call sx_PutString("I_TYPE", "*")
        Else
            Call sx_PutString("I_TYPE", "N")
        End If
        Call sx_PutDouble("I_QUANT", CDbl(sQuant.Text))
        Call sx_PutString("I_EMBALA", sEmbala.Value)
        Call sx_PutDouble("I_UNIT", CDbl(sUnit.Text))
        Call sx_PutDouble("I_DESCT", CDbl(sDesct1.Text))
        Call sx_PutDouble("I_DESCT2", CDbl(sDesct2.Text))
        Call sx_PutDouble("I_DESCT3", CDbl(sDesct3.Text))
        Call sx_PutDouble("I_DESCT4", CDbl(sDesct4.Text))
        Call sx_PutDouble("I_IVA", CDbl(sTaxaIva.EditText))
        Call sx_PutString("I_IVA_TP", mIvaTp)
        Call sx_PutString("I_UN", sUn.EditText)
        ' For the same mContrib value, product codes starting with "99" never get the "K" flag,
        ' whatever sKm says.
        If Trim(mContrib) = "502884347" Then
            If Mid(sProduct.Text, 1, 2) = "99" Then
                mKm = Space(1)
            End If
        End If
        Call sx_PutString("I_KM", mKm)
        Call sx_PutDouble("I_CUSTO", CDbl(sCusto.Text))
        Call sx_PutString("I_OBS", sObsInt.Text)
        Call sx_PutString("I_OBS_EXT", sObsExt.Text)
        Call sx_PutString("I_VEND", mVend)
        Call sx_PutString("I_MOEDA", mMoeda)
        Call sx_PutDouble("I_CAMBIO", mCambio)
        Dim mTaxa
        Call sx_PutString("I_TAXA", mTaxa)
        ' mDec is stored as the line's rounding precision through Val.
        Call sx_PutInteger("I_ROUND", Val(mDec))
        Call sx_PutDateString("I_DATE", mOrcDt)
        ' New lines are always written with flag "C" and status "A".
        Call sx_PutString("I_FLAG", "C")
        Call sx_PutString("I_STATUS", "A")
        Call sx_PutDouble("I_ECOVALOR", mEcovalorUnit)
        Call sx_Commit()
        Call sx_Unlock(sx_RecNo)
        Call sx_Close()

        ' After the row is closed, xCalcOrcCli runs for the quote. mFilter is then reset and the
        ' form disposed, which ends the entry.
        Call xCalcOrcCli(mNumber)
        mFilter = ""
        Me.Dispose()
        Catch
            btnSave.Enabled = True
            Throw
        End Try

    End Sub

    Private Sub PCFK24_AddItem_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

    End Sub

    ''' <summary>
    ''' Runs the same recalculation as the save, with no validation or writing. It uses the current
    ''' mIvaTp rather than forcing "+".
    ''' </summary>
    Private Sub btnCalc_Click(sender As Object, e As EventArgs) Handles btnCalc.Click

        Call xCalcItem(CDbl(sQuant.Text), CDbl(sUnit.Text), CDbl(sDesct1.Text), CDbl(sDesct2.Text), CDbl(sDesct3.Text), CDbl(sDesct4.Text), mIvaTp, CDbl(sTaxaIva.EditText), mMoeda, mCambio)
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format(CDbl(sQuant.Text) * CDbl(sUnit.Text), "###,##0.00")
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")
        sLucro.Text = Format(CDbl(sComDesc.Text) - CDbl(sCusto.Text) * CDbl(sQuant.Text), "###,##0.00")
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
        End If

    End Sub
    ''' <summary>
    ''' The three search buttons set mFilter to the kind of search and all share xOpenProds.
    ''' </summary>
    Private Sub btnFam_Click(sender As Object, e As EventArgs) Handles btnFam.Click
        mFilter = "Fam"
        Call xOpenProds(mFilter)


    End Sub
    Private Sub btnGen_Click(sender As Object, e As EventArgs) Handles btnGen.Click
        mFilter = "Gen"
        Call xOpenProds(mFilter)
    End Sub
    Private Sub btnNom_Click(sender As Object, e As EventArgs) Handles btnNom.Click
        mFilter = "Nom"
        Call xOpenProds(mFilter)
    End Sub
    ''' <summary>
    ''' Checks that at least one product matches under the chosen index before the list is shown.
    ''' mTypeSearch picks the index: Fam uses PCFPRO1, Gen uses PCFPRO4 and Nom uses PCFPRO2, and
    ''' any other value sets no order. The table is closed on both paths, and xShowProducts runs
    ''' only after a hit.
    ''' </summary>
    Public Function xOpenProds(ByVal mTypeSearch)
        If Trim(sProduct.Text) = "" Then
            MsgBox("Necessário um código", MsgBoxStyle.Exclamation)
            sProduct.Focus()
            Exit Function
        End If
        Call XUSE(fPCFPRO, "SHARE")
        Select Case mTypeSearch
            Case "Fam"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select
        ' The seek uses the trimmed text, and Eof afterwards is treated as no match.
        Call sx_Seek(Trim(sProduct.Text))
        If sx_Eof() = True Then
            Call sx_Close()
            MsgBox("Não existem produtos para essa selecção", MsgBoxStyle.Exclamation)
            Exit Function
        End If
        Call sx_Close()
        Call xShowProducts()
    End Function

    ''' <summary>
    ''' Handles keys on the product code. F2 replaces the code with text from the clipboard, F10,
    ''' F11 and F12 search by family, name or generic code, and Enter or Tab loads the product.
    ''' </summary>
    Private Sub sProduct_KeyDownEvent(sender As Object, e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sProduct.KeyDownEvent
        If e.keyCode = Keys.F2 Then  'F2
            Dim data As IDataObject = Clipboard.GetDataObject()
            If data.GetDataPresent(DataFormats.Text) Then
                sProduct.Text = ""
                sProduct.Paste()
                ' Sends a Tab keystroke after the paste, as if the user had typed it.
                SendKeys.Send(ChrW(9))
            End If
        ElseIf e.keyCode = Keys.F3 Then ' F3
            MsgBox("F3 detected ...")

        ElseIf e.keyCode = Keys.F10 Then ' F10
            If Trim(sProduct.Text) = "" Then
                MsgBox("Entre parte do Código de Produto")
                Exit Sub
            End If
            mFilter = "Fam"
            Call xOpenProds(mFilter)

        ElseIf e.keyCode = Keys.F11 Then ' F11
            If Trim(sProduct.Text) = "" Then
                MsgBox("Entre parte do Nome")
                Exit Sub
            End If
            mFilter = "Nom"
            Call xOpenProds(mFilter)

        ElseIf e.keyCode = Keys.F12 Then ' F12
            If Trim(sProduct.Text) = "" Then
                MsgBox("Entre o Código Genérico")
                Exit Sub
            End If
            mFilter = "Gen"
            Call xOpenProds(mFilter)

        ElseIf e.keyCode = Keys.Enter Or e.keyCode = Keys.Tab Then
            ' A blank code is allowed: the fields are unprotected and focus moves to the
            ' description for a free-text line.
            If Trim(sProduct.Text) = "" Then
                MsgBox("Item sem código de produto")
                Call xUnProtect()
                sDesc1.Focus()
                Exit Sub
            End If
            Call XUSE(fPCFPRO, "SHARE")
            ' The trimmed code must have exactly mProdlen characters. Otherwise the table just
            ' opened is closed again and nothing is loaded.
            If Len(Trim(sProduct.Text)) <> mProdlen Then
                sx_Close()
                MsgBox("Código de Produto tem de ter " & mProdlen & " caracteres", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            Call sx_SetOrder(sx_TagArea("PCFPRO1"))
            Call sx_Seek(Trim(sProduct.Text))
            If sx_Eof() = False Then
                ' Products with status "X" are refused.
                If sx_GetString("P_STATUS") = "X" Then
                    Call sx_Close()
                    MsgBox("Produto na situação X - Não pode ser usado")
                    Exit Sub
                End If

                ' These values become module state used later: mPmc serves as both the cost and
                ' the minimum price, and mUnit feeds xOriginalUnit.
                mProduct = sx_GetString("P_PRODUCT")
                Dim mName = sx_GetString("P_NAME")
                mPmc = sx_GetDouble("P_EPMC")
                mTaxaIva = sx_GetDouble("P_IVA")
                mUnit = sx_GetDouble("P_VEN1E")
                mUnit2 = sx_GetDouble("P_VEN2E")
                mUnit3 = sx_GetDouble("P_VEN3E")
                mUnit4 = sx_GetDouble("P_VEN4E")
                mUnit5 = sx_GetDouble("P_VEN5E")
                mUnit6 = sx_GetDouble("P_VEN6E")
                Dim mCabo = sx_GetString("P_CABO")
                Dim mWarn = sx_GetString("P_WARN")
                mDesctCd = sx_GetString("P_DESCT_CD")
                mEcovalorUnit = sx_GetDouble("P_ECOVALOR")

                Call sx_Close()

                ' The ecovalor table is searched on the first 12 characters of the code. While
                ' rows match and their start date is before the quote date mOrcDt, each row
                ' overwrites mEcovalorUnit, so the last row visited wins. With no such rows,
                ' P_ECOVALOR stays. The comparison is strict, so a row that starts on the quote
                ' date itself is not applied.
                Call XUSE(fPCFECO, "SHARE")
                Call sx_SetOrder(sx_TagArea("PCFECO1"))
                Call sx_Seek(Mid(mProduct, 1, 12))
                While sx_GetString("E_PRODUCT") = Mid(mProduct, 1, 12) And DTOS(mOrcDt) > DTOS(xx_GetDateString("E_FROM")) And sx_Eof() = False
                    mEcovalorUnit = sx_GetDouble("E_ECOVALOR")
                    Call sx_Skip(1)
                End While
                Call sx_Close()

                ' The discount fields below read mDesct1 to mDesct4 after xDescon has run for this
                ' client and product.
                Call xDescon("C", mCliCode, mProduct)
                If mEcovalorUnit > 0 Then
                    ' The format "###.###" shows the ecovalor with up to three decimals.
                    sDesc2.Text = "Ecovalor: " & Format(mEcovalorUnit, "###.###") & " Euros/unidade"
                End If

                sProduct.Text = mProduct
                sDesc1.Text = mName
                sUnit.Text = mUnit
                sQuant.Text = 1
                sDesct1.Text = mDesct1
                sDesct2.Text = mDesct2
                sDesct3.Text = mDesct3
                sDesct4.Text = mDesct4
                sCusto.Text = mPmc
                sTaxaIva.EditText = mTaxaIva
                ' mLiq is reset to one unit at list price until the next recalculation.
                mLiq = CDbl(sQuant.Text) * mUnit

                ' A P_CABO of "S" reveals the packaging and km fields. Otherwise sKm is unchecked,
                ' but its visibility is left as it was.
                If mCabo = "S" Then
                    lblEmbala.Visible = True
                    sEmbala.Visible = True
                    sKm.Visible = True
                Else
                    sKm.CheckedValue = False
                End If
                xOriginalUnit = mUnit
                If Trim(mWarn) <> "" Then
                    MsgBox(mWarn)
                End If
                Call xUnProtect()

                NicePanel1.Focus()
                sQuant.Focus()
            Else
                Call sx_Close()
                MsgBox("Produto não existe")
                sProduct.Focus()
            End If
        End If

    End Sub
End Class
