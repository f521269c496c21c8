' Saves one line of a customer document from this form. It recalculates the line, checks the
' entries and asks for an authorisation dialog where needed, then appends a movement record to the
' PCFMOV table and updates stock and the document totals. Values flow from the text boxes through
' Dranovik1.xCalcItem, whose results feed both the display and the credit-limit check. The writes
' go through the sx_ record functions, which act on whichever table DranovikX.XUSE opened last.
' State is shared through Dranovik1 fields such as mAutorizado, mAlreadyAsked, mErrosTexto and
' mFilter, and mAutorizado is read back after each PCFSYS_Pede_Password dialog closes.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports Apollo
Imports Apollo.ApolloAPI
Imports VFPToolkitNET
Imports System.Data.SqlClient
Imports System.Windows

Partial Public Class PCF122
    Inherits Form


    ''' <summary>
    ''' Runs recalculation, the credit-note reference check, field validation, zero-price
    ''' confirmation, the below-cost authorisation and the credit-limit check, in that order, before
    ''' anything is written. Any Exit Sub before the save button is disabled leaves both tables
    ''' untouched.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim xTotal

        Dim mTotal2

        Dim mNumEnc

        Dim mPerc
        Dim mPerc1

        ' Passes quantity, unit price, four discount rates, IVA type and rate, currency and
        ' exchange rate. The results are left in Dranovik1 fields (mLiq, mUnitAfterDiscount,
        ' mValComIva) that the following lines read.
        Dranovik1.xCalcItem(CDbl(sQuant.Text), _
        CDbl(sUnit.Text), _
        CDbl(sDesct1.Text), _
        CDbl(sDesct2.Text), _
        CDbl(sDesct3.Text), _
        CDbl(sDesct4.Text), _
        mIvaTp, _
        CDbl(sTaxaIva.EditText), _
        Dranovik1.mMoeda, _
        Dranovik1.mCambio)

        ' Keeps this line's value with IVA so the credit check can add it to the client's balance
        ' before the line is stored.
        Dim mEcotaxa3 = Dranovik1.mValComIva

        sComDesc.Text = Format(Dranovik1.mLiq, "###,##0.00")
        ' Example: quantity 10 at 2.50 gives 25.00 before discount; if mLiq is 22.50 the discount
        ' shows 2.50, and with a cost of 1.80 the profit is 22.50 - 18.00 = 4.50.
        sSemDesc.Text = Format(CDbl(sQuant.Text) * CDbl(sUnit.Text), "###,##0.00")
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")
        sLucro.Text = Format(CDbl(sComDesc.Text) - (CDbl(sCusto.Text) * CDbl(sQuant.Text)), "###,##0.00")

        ' mDec of 5 shows the discounted unit price with five decimals and any other value shows
        ' two; the same mDec is stored in A_ROUND.
        If Dranovik1.mDec = 5 Then
            sUnitCom.Text = Format(Dranovik1.mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(Dranovik1.mUnitAfterDiscount, "##,###,##0.00")
        End If

        Dim mDoc
        Dim mLen As Integer

        ' A credit note ("C") refers to an invoice. If the invoice box is blank and the user
        ' answers Yes, focus moves there and nothing is saved; on No the save carries on without
        ' the lookup below.
        If mType = "C" Then
            mLen = Len(Trim(sFatura.Text))
            If mLen = 0 Then
                mDoc = MsgBox("Deve introduzir o nº da Fatura ao qual o Crédito diz respeito." & Chr(13) & Chr(10) & "Quer introduzir esse número agora?", MsgBoxStyle.YesNo)
                If mDoc = MsgBoxResult.Yes Then
                    sFatura.Focus()
                    Exit Sub
                End If
            Else
                '1-BUSCAR DADOS DO ITEM REFERIDO NA FATURA
                DranovikX.XUSE(Dranovik1.fPCFMOV, "SHARE")

                sx_SetOrder(sx_TagArea("PCFMOV2"))
                ' The seek key is "2" followed by the invoice number and the trimmed product code,
                ' and "2" matches the A_TYPE written for document lines further down.
                sx_Seek("2" & sFatura.Text & Trim(sProduct.Text))

                If sx_Found() = 0 Then
                    MsgBox("Fatura/produto associados não existem", MsgBoxStyle.Critical)
                    sx_Close()
                    sFatura.Focus()
                    Exit Sub
                Else
                    ' The referenced line's document type must be F or D, otherwise the credit is
                    ' refused and the table is closed first.
                    xTotal = sx_GetString("A_DOC_TP")
                    If xTotal <> "F" And xTotal <> "D" Then
                        sx_Close()
                        MsgBox("Só pode dar um crédito sobre uma Fatura ou Nota de Débito", MsgBoxStyle.Critical)
                        Exit Sub
                    End If
                End If
                sx_Close()

            End If
        End If
        ' Validation messages are collected here, each on a new line, so they can all be shown in
        ' one box.
        Dranovik1.mErrosTexto = ""

        ' The packaging rule applies only when mBobId is set and a packaging code was entered.
        If Trim(Dranovik1.mBobId) <> "" Then
            If Trim(sEmbala.EditText) <> "" Then
                If sEmbala.EditText <> "BOB" And sEmbala.EditText <> "PEC" And sEmbala.EditText <> "ROL" Then
                    Dranovik1.mErrosTexto = Dranovik1.mErrosTexto & Chr(13) & Chr(10) & "Embalagem tem de ser BOB, PEC, ROL ou espaço"
                End If
            End If
        End If

        ' A zero rate always shows a notice, but it counts as an error only when Obs is empty.
        If CDbl(sTaxaIva.EditText) = 0 Then
            MsgBox("Atenção IVA zero", MsgBoxStyle.Information)
            If Len(Trim(sObs.Text)) = 0 Then
                Dranovik1.mErrosTexto = Dranovik1.mErrosTexto & Chr(13) & Chr(10) & "IVA a zero - introduza motivo em Obs"
            End If
        End If

        ' A rate of exactly 21 is rejected when the document date is on or after
        ' Dranovik1.mIva7Changed.
        If CDbl(sTaxaIva.EditText) = 21 And DateValue(mDocDt) >= Dranovik1.mIva7Changed Then
            Dranovik1.mErrosTexto = Dranovik1.mErrosTexto & Chr(13) & Chr(10) & "IVA a 21% inválido"
        End If

        ' Shows every collected error together, then clears the text so the next click starts
        ' empty and re-enables Save.
        If Dranovik1.mErrosTexto <> "" Then
            MsgBox(Dranovik1.mErrosTexto, MsgBoxStyle.Critical, Dranovik1.mSystemName)
            Dranovik1.mErrosTexto = ""
            btnSave.Enabled = True
            Exit Sub
        End If


        ' A zero price has to be confirmed. A blank product code gets its own wording, and
        ' answering No cancels the save.
        If Trim(sProduct.Text) = "" And CDbl(sUnit.Text) = 0 Then
            mDoc = MsgBox("Sem código de produto e preço zero?", MsgBoxStyle.YesNo, Dranovik1.mSystemName)
            If mDoc = MsgBoxResult.No Then
                btnSave.Enabled = True
                Exit Sub
            End If
        ElseIf CDbl(sUnit.Text) = 0 Then
            mDoc = MsgBox("Preço unitário igual a zero ?!", MsgBoxStyle.YesNo, Dranovik1.mSystemName)
            If mDoc = MsgBoxResult.No Then
                btnSave.Enabled = True
                Exit Sub
            End If

        End If

        ' A discounted unit price below mPmc needs the authorisation dialog. Once it is granted,
        ' mAlreadyAsked skips the credit-limit check below.
        If Dranovik1.mUnitAfterDiscount < mPmc Then
            Dranovik1.mAutorizado = False
            Dranovik1.mMsg = "Preço de Venda inferior ao Preço de Custo"
            Dim form = New PCFSYS_Pede_Password
            form.ShowDialog()
            If Dranovik1.mAutorizado = False Then
                Exit Sub
            Else
                Dranovik1.mAlreadyAsked = True
            End If
        End If

        ' Only for this mContrib value, a unit price that differs from xOriginalUnit must be
        ' confirmed again.
        If Trim(Dranovik1.mContrib) = "502884347" Then

            If CDbl(sUnit.Text) <> xOriginalUnit Then
                mDoc = MsgBox("Preço de Venda foi alterado! Confirma novo Preço?", MsgBoxStyle.YesNo, Dranovik1.mSystemName)
                If mDoc = MsgBoxResult.No Then
                    btnSave.Enabled = True
                    Exit Sub
                End If
            End If
        End If

        ' The credit check runs only when warnings are set to "S", the client code is not
        ' "99999999", and no authorisation has already been given.
        If Dranovik1.mAlreadyAsked = False Then
            If Dranovik1.mWarnings = "S" And Dranovik1.mCliCode <> "99999999" Then
                ' xBalance and xCalcDocCli refresh the balance and document total fields on
                ' Dranovik1, and mTotal2 holds the value returned by xEncOpen. All of these are
                ' summed below.
                Dranovik2.xBalance(Dranovik1.mCliCode)

                mTotal2 = Dranovik2.xEncOpen("no", Dranovik1.mCliCode)


                Dranovik1.xCalcDocCli(Dranovik1.mNumber)

                ' This contributor is checked against the second set of fields (mBalance2,
                ' mPlafond2, mPlafInt2) instead of the standard ones.
                If Trim(Dranovik1.mContrib) = "502884347" Then
                    Dranovik1.mBalTotal = Dranovik1.Round(Dranovik1.mBalance2 + _
                        mTotal2 + _
                          Dranovik1.mTotComIva + _
                          mEcotaxa3, 2)
                    ' With no extra plafond, a 15% tolerance applies: mPerc1 = (15 + 100) / 100 =
                    ' 1.15, so a plafond of 1000 gives a limit of 1150, and a balance of 1200
                    ' triggers the dialog.
                    If Dranovik1.mPlafInt2 = 0 Then
                        mPerc = 15
                        mPerc1 = ((mPerc + 100) / 100)
                        Dranovik1.mLimite = Dranovik1.mPlafond2 * mPerc1
                        If Dranovik1.mBalTotal > Dranovik1.mLimite Then
                            Dranovik1.mVal1 = Dranovik1.mBalTotal
                            Dranovik1.mVal2 = Dranovik1.mLimite

                            Dranovik1.mMsg = "O Cliente " & Trim(Dranovik1.mCliCode) & " excedeu o Limite de Crédito 2 standard em mais de " & mPerc & "%"

                            Dranovik1.mAutorizado = False

                            Dim form = New PCFSYS_Pede_Password

                            form.ShowDialog()

                            If Dranovik1.mAutorizado = False Then
                                Exit Sub
                            Else
                                Dranovik1.mAlreadyAsked = True
                            End If
                        End If
                    Else
                        ' With an extra plafond the limit is the sum and has no percentage
                        ' tolerance, for example 1000 + 200 = 1200.
                        Dranovik1.mLimite = Dranovik1.mPlafond2 + Dranovik1.mPlafInt2
                        If Dranovik1.mBalTotal > Dranovik1.mLimite Then
                            Dranovik1.mVal1 = Dranovik1.mBalTotal
                            Dranovik1.mVal2 = Dranovik1.mLimite

                            Dranovik1.mMsg = "O Cliente " & Trim(Dranovik1.mCliCode) & " excedeu o Limite de Crédito 2 standard mais o Plafond Extra"

                            Dranovik1.mAutorizado = False


                            Dim form = New PCFSYS_Pede_Password

                            form.ShowDialog()


                            If Dranovik1.mAutorizado = False Then
                                Exit Sub
                            Else
                                Dranovik1.mAlreadyAsked = True
                            End If
                        End If
                    End If


                Else


                    ' The standard branch adds the same amounts to mBalance instead of mBalance2.
                    Dranovik1.mBalTotal = Dranovik1.Round(Dranovik1.mBalance + _
                        mTotal2 + _
                        Dranovik1.mTotComIva + _
                        mEcotaxa3, 2)

                    ' Without an extra plafond the standard limit is the plafond itself, with no
                    ' tolerance added.
                    If Dranovik1.mPlafInt = 0 Then
                        Dranovik1.mLimite = Dranovik1.mPlafond
                        If Dranovik1.mBalTotal > Dranovik1.mLimite Then
                            Dranovik1.mVal1 = Dranovik1.mBalTotal
                            Dranovik1.mVal2 = Dranovik1.mLimite

                            Dranovik1.mMsg = "O Cliente " & Trim(Dranovik1.mCliCode) & " excedeu o Limite de Crédito standard"

                            Dranovik1.mAutorizado = False


                            Dim form = New PCFSYS_Pede_Password

                            form.ShowDialog()


                            If Dranovik1.mAutorizado = False Then
                                Exit Sub
                            Else
                                Dranovik1.mAlreadyAsked = True
                            End If
                        End If
                    Else
                        Dranovik1.mLimite = Dranovik1.mPlafond + Dranovik1.mPlafInt
                        If Dranovik1.mBalTotal > Dranovik1.mLimite Then
                            Dranovik1.mVal1 = Dranovik1.mBalTotal
                            Dranovik1.mVal2 = Dranovik1.mLimite

                            Dranovik1.mMsg = "O Cliente " & Trim(Dranovik1.mCliCode) & " excedeu o Limite de Crédito standard mais o Plafond Extra"

                            Dranovik1.mAutorizado = False


                            Dim form = New PCFSYS_Pede_Password

                            form.ShowDialog()


                            If Dranovik1.mAutorizado = False Then
                                Exit Sub
                            Else
                                Dranovik1.mAlreadyAsked = True
                            End If
                        End If
                    End If
                End If
            End If
        End If

        ' Disabled only after every check has passed, so a second click cannot start another write
        ' while this one runs.
        btnSave.Enabled = False


        Dim xGrupo
        Dim xPeso
        Dim xPeso2


        ' Reads weights, cable flag and group from the product table. When the seek finds nothing
        ' (sx_Eof is nonzero), the fields get 0, "N" and a blank instead, and mCabo keeps that
        ' value for the stock step below.
        DranovikX.XUSE(Dranovik1.fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_Seek(Trim(sProduct.Text))
        If sx_Eof() = 0 Then
            xPeso = sx_GetDouble("P_WEIGHT")
            xPeso2 = sx_GetDouble("P_WEIGHT2")
            mCabo = sx_GetString("P_CABO")
            xGrupo = sx_GetString("P_GRUPO")
        Else
            xPeso = 0
            xPeso2 = 0
            mCabo = "N"
            xGrupo = " "
        End If
        sx_Close()

        ' Opens the movement table read-write, appends a blank record and locks it. The fields are
        ' filled, then committed and unlocked.
        DranovikX.XUSE(Dranovik1.fPCFMOV, "RW")
        sx_AppendBlank()
        sx_Rlock(sx_RecNo())

        sx_PutString("A_TYPE", "2")
        sx_PutString("A_DOC_TP", mType)
        sx_PutString("A_NUMBER", Dranovik1.mNumber)
        sx_PutString("A_CLIENT", Dranovik1.mCliCode)
        sx_PutString("A_PRODUCT", sProduct.Text)
        sx_PutString("A_DESC_1", sDesc1.Text)
        sx_PutString("A_DESC_2", sDesc2.Text)
        sx_PutString("A_DESC_3", sDesc3.Text)
        sx_PutString("A_DESC_4", sDesc4.Text)
        sx_PutDouble("A_QUANT", CDbl(sQuant.Text))
        sx_PutString("A_UN", sUn.EditText)
        ' A checked Km box is stored as "K", otherwise as a single space.
        If sKm.Checked = True Then
            sx_PutString("A_KM", "K")


        Else
            sx_PutString("A_KM", Space(1))
        End If

        sx_PutDouble("A_UNIT", CDbl(sUnit.Text))
        sx_PutDouble("A_DESCT", CDbl(sDesct1.Text))
        sx_PutDouble("A_DESCT2", CDbl(sDesct2.Text))
        sx_PutDouble("A_DESCT3", CDbl(sDesct3.Text))
        sx_PutDouble("A_DESCT4", CDbl(sDesct4.Text))
        sx_PutDouble("A_IVA", CDbl(sTaxaIva.EditText))
        ' A checked sIvaTp is stored as "-" and an unchecked one as "+".
        If sIvaTp.Checked = True Then
            sx_PutString("A_IVA_TP", "-")

        Else
            sx_PutString("A_IVA_TP", "+")
        End If
        sx_PutString("A_OBS", sObs.Text)
        sx_PutDateString("A_DATE", mDocDt)


        ' The cost entered on the form is written to both A_CUSTOS and A_PMC.
        sx_PutDouble("A_CUSTOS", CDbl(sCusto.Text))
        sx_PutDouble("A_PMC", CDbl(sCusto.Text))


        sx_PutString("A_CLIENC", sCliEnc.Text)
        sx_PutString("A_VEND", Dranovik1.mVend)
        sx_PutString("A_MOEDA", Dranovik1.mMoeda)
        sx_PutDouble("A_CAMBIO", Dranovik1.mCambio)
        sx_PutString("A_TAXA", "C")
        sx_PutInteger("A_ROUND", Dranovik1.mDec)

        sx_PutString("A_ENCNUM", mNumEnc)
        sx_PutString("A_STATUS", "A")

        sx_PutString("A_LOC", sArm.EditText)
        sx_PutString("A_LINHA", sLinha.Text)
        sx_PutString("A_STOCK_TP", Dranovik1.mStockTp)
        sx_PutString("A_REGION", mRegion)
        sx_PutString("A_DEPT", mDept)
        sx_PutString("A_CABO", mCabo)
        sx_PutDouble("A_PESO", xPeso)
        sx_PutDouble("A_PESO2", xPeso2)


        ' The invoice reference and return date are stored only for credit notes.
        If mType = "C" Then
            sx_PutString("A_INV_CR", sFatura.Text)
            sx_PutDateString("A_CR_DT", sDateDev.Text)
        End If
        ' When description 2 starts with BOB/ or ROL/, its first 20 characters are also stored in
        ' A_BOBINE.
        If Mid(sDesc2.Text, 1, 4) = "BOB/" Or Mid(sDesc2.Text, 1, 4) = "ROL/" Then sx_PutString("A_BOBINE", (Mid(sDesc2.Text, 1, 20)))
        sx_PutDouble("A_ECOVALOR", CDbl(mEcovalorUnit))
        sx_PutString("A_CONTRIB", mSin)
        sx_PutDouble("A_DOWN", CDbl(Dranovik1.mDown))
        sx_PutString("A_CLASS", mCliClass)
        sx_PutString("A_TYPECLI", mCliType)

        sx_PutDouble("A_RATE", 0)

        sx_PutString("A_UOPER", Dranovik1.mOper)
        sx_PutString("A_UTERM", Dranovik1.mTermId)
        ' Audit fields record operator, terminal, current date and time, and the program tag.
        sx_PutDateString("A_UDATE", Date.Now.ToShortDateString)
        sx_PutString("A_UTIME", Date.Now.ToShortTimeString)
        sx_PutString("A_UPROG", "W/122")
        sx_PutString("A_GRUPO_P", xGrupo)

        sx_Commit()
        sx_Unlock(sx_RecNo())

        ' Moves to record number mNumeroFatura in the same table and writes this document's number
        ' and line into its A_CREDNUM and A_CREDLIN fields before closing.
        sx_Go(CInt(mNumeroFatura))
        sx_Rlock(sx_RecNo())
        sx_PutString("A_CREDNUM", Dranovik1.mNumber)
        sx_PutString("A_CREDLIN", sLinha.Text)
        sx_Commit()
        sx_Close()

        Dim mCode = Trim(sProduct.Text)
        Dim mArm = sArm.EditText

        Dranovik1.mQuant = (CDbl(sQuant.Text))


        ' Stock is updated only when mStockTp is "S" and a product code is present, passing the
        ' quantity through Dranovik1.mQuant.
        If Dranovik1.mStockTp = "S" And Trim(sProduct.Text) <> "" Then
            Dranovik1.xUpdatePro("Add", mCode, mType, Dranovik1.mQuant, mArm, mDocDt, 0, "")

            If mCabo = "S" Then
                MsgBox("Actualiza Stocks no PCFBOB e no PCFCOR ainda não está implementado")
            End If
        End If


        ' Logs the added line with document number, client and product, then recomputes the
        ' document totals before the form disposes itself.
        Dranovik3.xLog("ADICIONADO", "ITEM DOCUMENTO CLIENTE", Dranovik1.mNumber, Dranovik1.mCliCode, sProduct.Text, "", "")

        Dranovik1.xCalcDocCli(Dranovik1.mNumber)
        Dranovik1.mFilter = ""
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Escape closes without saving. Enter and Down move to the next control, and Up
    ''' moves back.
    ''' </summary>
    Private Sub PCF122_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        ElseIf e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")

        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")

        End If

    End Sub

    ''' <summary>
    ''' Repeats the save's calculation and display formulas without validating or writing anything,
    ''' so the user can preview totals and profit.
    ''' </summary>
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        Dranovik1.xCalcItem(CDbl(sQuant.Text),
       CDbl(sUnit.Text),
       CDbl(sDesct1.Text),
       CDbl(sDesct2.Text),
       CDbl(sDesct3.Text),
       CDbl(sDesct4.Text),
       mIvaTp,
       CDbl(sTaxaIva.EditText),
       Dranovik1.mMoeda,
       Dranovik1.mCambio)

        sComDesc.Text = Format(Dranovik1.mLiq, "###,##0.00")
        sSemDesc.Text = Format(CDbl(sQuant.Text) * CDbl(sUnit.Text), "###,##0.00")
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")
        sLucro.Text = Format(CDbl(sComDesc.Text) - (CDbl(sCusto.Text) * CDbl(sQuant.Text)), "###,##0.00")


        If Dranovik1.mDec = 5 Then
            sUnitCom.Text = Format(Dranovik1.mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(Dranovik1.mUnitAfterDiscount, "###,##0.00")

        End If

    End Sub

    ''' <summary>
    ''' Each of the three filter buttons stores its filter in Dranovik1.mFilter before opening the
    ''' product list, and a successful save resets mFilter to empty.
    ''' </summary>
    Private Sub btnFam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFam.Click
        Dranovik1.mFilter = "Fam"
        xOpenProds(Dranovik1.mFilter)
    End Sub

    Private Sub btnGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGen.Click
        Dranovik1.mFilter = "Gen"
        xOpenProds(Dranovik1.mFilter)
    End Sub

    Private Sub btnNom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNom.Click

        Dranovik1.mFilter = "Nom"
        xOpenProds(Dranovik1.mFilter)
    End Sub


End Class
