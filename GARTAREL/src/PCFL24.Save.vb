' Saves one order line from this form into the PCFICL table, and also supports recalculating a
' line and looking up products. On save, the line is priced through Dranovik1.xCalcItem and the
' summary boxes are refreshed. For one fixed contributor code, the packaging and cut-origin codes
' are then validated, and a zero price or zero IVA rate must be confirmed. A unit price below
' mPmc, or a client total above a credit limit, opens PCFSYS_Pede_Password, and the save goes on
' only if Dranovik1.mAutorizado comes back True. The product buttons store a filter in
' Dranovik1.mFilter, which picks the index that xOpenProds seeks on.
Imports Apollo.ApolloAPI

Partial Public Class PCFL24
    Inherits System.Windows.Forms.Form

#Region "DECLARACAO DE VARIAVEIS"
#End Region

#Region "GRAVAR"
  Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
    '
    '######### Verifica ###################

    btnSave.Enabled = False

    ' The IVA type is forced to "+" before pricing, and the same value is later written to
    ' I_IVA_TP.
    mIvaTp = "+"
    '*************** Calcula Liquido ******************

    Call Dranovik1.xCalcItem(CDbl(sQuant.Text), CDbl(sUnit.Text), CDbl(sDesct1.Text), _
                            CDbl(sDesct2.Text), CDbl(sDesct3.Text), CDbl(sDesct4.Text), mIvaTp, _
                            CDbl(sTaxaIva.EditText), Dranovik1.mMoeda, Dranovik1.mCambio)
    Dim mPreco As Object
    mPreco = Dranovik1.mValComIva
    sComDesc.Text = Format(Dranovik1.mLiq, "###,##0.00")

    ' Gross is quantity times unit price. For example, 10 x 5 gives 50; if mLiq is 45, the
    ' discount shown is 5, and with a cost of 4 the profit is 45 - 4*10 = 5, because the cost is
    ' multiplied by quantity before the subtraction.
    sSemDesc.Text = Format(CDbl(sQuant.Text) * CDbl(sUnit.Text), "###,##0.00")
    sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")
    sLucro.Text = Format(CDbl(sComDesc.Text) - CDbl(sCusto.Text) * CDbl(sQuant.Text), "###,##0.00")
    ' Five decimals are shown when Dranovik1.mDec is 5; any other value gives two.
    If Dranovik1.mDec = 5 Then
      sUnitCom.Text = Format(Dranovik1.mUnitAfterDiscount, "###,##0.00000")
    Else
      sUnitCom.Text = Format(Dranovik1.mUnitAfterDiscount, "##,###,##0.00")
    End If

    '****************** Datas ***************************
    Dim mTrbPrv As Date
    mTrbPrv = CDate(sPrevista.Text)
    Dim mPrazo As Object
    ' The lead time is the difference of the two OLE Automation dates, which is a count of days;
    ' for example, a delivery date ten days after the order date gives 10.
    mPrazo = mPrevDt.ToOADate - mEncDt.ToOADate

    Dim sKmX As Object
    sKmX = IIf(sKm.Checked = True, "K", Space(1))

    ' Validation messages accumulate in mErrosTexto, so it must be emptied first or stale text
    ' from an earlier attempt would block this save.
    Dranovik1.mErrosTexto = ""

    ' These packaging and cut checks run only when the contributor code equals this fixed value.
    If Dranovik1.mContrib = "502884347" Then

      'Embalagem
      Dim sEmbalaX As Object
      Dim mError As Object
      sEmbalaX = sEmbala.EditText
      If Trim(CStr(sEmbalaX)) <> "" And sEmbalaX <> "BOB" And sEmbalaX <> "PEC" And sEmbalaX <> "ROL" Then
        Dranovik1.mErrosTexto = Dranovik1.mErrosTexto & mError & vbNewLine & "Embalagem tem de ser BOB, PEC, ROL ou espaço"
      End If

      'Alem disso
      Dim sCorteX As Object
      sCorteX = sCorte.EditText
      ' With BOB packaging, the cut origin must be non-empty and must be found inside the text
      ' "B13_B16" by InStr.
      If sEmbalaX = "BOB" And (InStr("B13_B16", CStr(sCorteX)) = 0 Or sCorteX = "") Then
        Dranovik1.mErrosTexto = Dranovik1.mErrosTexto & mError & vbNewLine & "Origem do Corte tem de ser B13 ou B16"
      End If

      'Alem disso
      sCorteX = Trim(sCorte.EditText)
      ' Any non-blank cut origin must occur somewhere in the listed code string.
      If Len(Trim(CStr(sCorteX))) > 0 And InStr("B16_B14_B13_B12_B10_B08_B06_PEC_ROL", CStr(sCorteX)) = 0 Then
        Dranovik1.mErrosTexto = Dranovik1.mErrosTexto & mError & vbNewLine & "Origem do Corte inválido"
      End If

      'Alem disso
      sEmbalaX = sEmbala.EditText
      If Len(Trim(CStr(sEmbalaX))) = 0 Then
        Dranovik1.mErrosTexto = Dranovik1.mErrosTexto & mError & vbNewLine & "Embalagem não pode ser deixado em branco"
      End If

    End If

    ' All collected messages are shown together in one box, then cleared so the next click starts
    ' fresh.
    If Dranovik1.mErrosTexto <> "" Then
      MsgBox(Dranovik1.mErrosTexto, MsgBoxStyle.Critical)
      sProduct.Focus()
      Dranovik1.mErrosTexto = ""
      btnSave.Enabled = True
      Exit Sub
    End If

    '------- Verifica Produto -------
    If Trim(sProduct.Text) = "" And sUnit.Text = 0 Then
      If MsgBox("Sem código de produto e preço zero?", MsgBoxStyle.YesNo, Dranovik1.mSystemName) = vbNo Then
        sProduct.Focus()
        btnSave.Enabled = True
        Exit Sub
      End If

    End If

    '---------------- Verifica Unitprice -----------
    If sUnit.Text = 0 Then
      ' Answering No cancels the save; Yes lets it continue with a zero price.
      If MsgBox("Preço unitário igual a zero ?!", MsgBoxStyle.YesNo, Dranovik1.mSystemName) = vbNo Then
        btnSave.Enabled = True
        Exit Sub
      End If
    End If

    If sTaxaIva.EditText = 0 Then
      If MsgBox("Taxa de IVA igual a zero ?!", MsgBoxStyle.YesNo, Dranovik1.mSystemName) = vbNo Then
        btnSave.Enabled = True
        Exit Sub
      End If
    End If

    '=================================================================================================================
    '======================TEST AUTHORIZATION===============================
    '=================================================================================================================
    If Dranovik1.mUnitAfterDiscount < mPmc Then
      ' For the password dialog, mMsg carries the reason, mVal1 the limit being compared against
      ' (mPmc), and mVal2 the discounted unit price. mAutorizado is read back after the modal
      ' dialog closes.
      Dranovik1.mAutorizado = False
      Dranovik1.mMsg = "Preço de Venda inferior ao Preço de Custo"
      Dranovik1.mVal1 = mPmc
      Dranovik1.mVal2 = Dranovik1.mUnitAfterDiscount
      Dim f As New PCFSYS_Pede_Password
      f.ShowDialog()
      If Dranovik1.mAutorizado = False Then
        btnSave.Enabled = True
        Exit Sub
      Else
        ' Recording a granted authorization makes the credit checks below skip, so one save asks
        ' for a password at most once through that path.
        Dranovik1.mAlreadyAsked = True
      End If
    End If

    If Trim(Dranovik1.mContrib) = "502884347" Then
      ' For that contributor, a unit price that differs from xOriginalUnit needs explicit
      ' confirmation.
      If sUnit.Text <> xOriginalUnit Then
        If MsgBox("Preço de Venda foi alterado! Confirma o novo Preço?", MsgBoxStyle.YesNo, Dranovik1.mSystemName) = vbNo Then
          btnSave.Enabled = True
          Exit Sub
        End If
      End If
    End If

    If Dranovik1.mAlreadyAsked = False Then
      ' The credit checks run only when warnings are set to "S" and the client code is not the
      ' fixed value "99999999".
      If Dranovik1.mWarnings = "S" And Dranovik1.mCliCode <> "99999999" Then
        Dranovik1.mBalance = Not (Dranovik1.mBalance1 = Dranovik1.mBalance2)
        ' Called before the totals below read the balance fields of Dranovik1.
        Call Dranovik2.xBalance(Dranovik1.mCliCode)
        Dim mEncOpen As Object

        mEncOpen = Dranovik2.xEncOpen(Dranovik1.mNumber, Dranovik1.mCliCode)
        Call Dranovik1.xCalcEncCli(Dranovik1.mNumber)
        If Trim(Dranovik1.mContrib) = "502884347" Then
          ' The exposure is balance 2, plus open orders, plus the current order total with IVA,
          ' plus this line's price with IVA, rounded to 2 decimals.
          Dranovik1.mBalTotal = Dranovik1.Round(CDbl(Dranovik1.mBalance2 + mEncOpen + Dranovik1.mTotComIva + mPreco), 2)
          If Dranovik1.mPlafInt2 = 0 Then
            Dim MyVar1, MyVar2 As Object
            MyVar1 = 15
            ' With no extra plafond, a 15% tolerance applies: (15+100)/100 = 1.15, so a plafond of
            ' 1000 allows a total up to 1150.
            MyVar2 = (MyVar1 + 100) / 100
            Dranovik1.mLimite = Dranovik1.mPlafond2 * MyVar2
            If Dranovik1.mBalTotal > Dranovik1.mLimite Then
              Dranovik1.mVal1 = Dranovik1.mBalTotal
              Dranovik1.mVal2 = Dranovik1.mLimite
              Dranovik1.mMsg = "O Cliente " & Trim(Dranovik1.mCliCode) & " excedeu o Limite de Crédito 2 standard em mais de " & MyVar1 & "%"
              Dranovik1.mAutorizado = False
              Dim f As New PCFSYS_Pede_Password
              f.ShowDialog()
              If Dranovik1.mAutorizado = False Then
                btnSave.Enabled = True
                Exit Sub
              Else
                Dranovik1.mAlreadyAsked = True
              End If
            End If
          Else
            ' With an extra plafond, the limit is the plain sum with no percentage tolerance; for
            ' example, 1000 + 200 gives 1200.
            Dranovik1.mLimite = CDbl(Dranovik1.mPlafond2 + Dranovik1.mPlafInt2)
            If Dranovik1.mBalTotal > Dranovik1.mLimite Then
              Dranovik1.mVal1 = Dranovik1.mBalTotal
              Dranovik1.mVal2 = Dranovik1.mLimite
              Dranovik1.mMsg = "O Cliente " & Trim(Dranovik1.mCliCode) & " excedeu o Limite de Crédito 2 standard mais o Plafond Extra"
              Dranovik1.mAutorizado = False
              Dim f As New PCFSYS_Pede_Password
              f.ShowDialog()
              If Dranovik1.mAutorizado = False Then
                btnSave.Enabled = True
                Exit Sub
              Else
                Dranovik1.mAlreadyAsked = True
              End If
            End If
          End If
        Else
          ' For other contributors, the first balance and plafond fields are used instead of the
          ' "2" fields.
          Dranovik1.mBalTotal = Dranovik1.Round(CDbl(Dranovik1.mBalance + mEncOpen + Dranovik1.mTotComIva + mPreco), 2)
          If Dranovik1.mPlafInt = 0 Then
            ' Without an extra plafond, the limit is the plafond exactly, with no tolerance.
            Dranovik1.mLimite = Dranovik1.mPlafond
            If Dranovik1.mBalTotal > Dranovik1.mLimite Then
              Dranovik1.mVal1 = Dranovik1.mBalTotal
              Dranovik1.mVal2 = Dranovik1.mLimite
              Dranovik1.mMsg = "O Cliente " & Trim(Dranovik1.mCliCode) & " excedeu o Limite de Crédito standard"
              Dranovik1.mAutorizado = False
              Dim f As New PCFSYS_Pede_Password
              f.ShowDialog()
              If Dranovik1.mAutorizado = False Then
                btnSave.Enabled = True
                Exit Sub
              Else
                Dranovik1.mAlreadyAsked = True
              End If
            End If
          Else
            Dranovik1.mLimite = CDbl(Dranovik1.mPlafond + Dranovik1.mPlafInt)
            If Dranovik1.mBalTotal > Dranovik1.mLimite Then
              Dranovik1.mVal1 = Dranovik1.mBalTotal
              Dranovik1.mVal2 = Dranovik1.mLimite
              Dranovik1.mMsg = "O Cliente " & Trim(Dranovik1.mCliCode) & " excedeu o Limite de Crédito standard mais o Plafond Extra"
              Dranovik1.mAutorizado = False
              Dim f As New PCFSYS_Pede_Password
              f.ShowDialog()
              If Dranovik1.mAutorizado = False Then
                btnSave.Enabled = True
                Exit Sub
              Else
                Dranovik1.mAlreadyAsked = True
              End If
            End If
          End If
        End If
      End If
    End If

    '=================================================================================================================


    '==== Open PCFICL
    DranovikX.XUSE(Dranovik1.fPCFICL, "RW")
    ' A blank record is appended and locked by its record number before any field is written; it
    ' is unlocked, committed and closed once every field is filled.
    sx_AppendBlank()
    sx_Rlock(sx_RecNo)

    sx_PutString("I_NUMBER", Dranovik1.mNumber)
    sx_PutString("I_CLIENT", Dranovik1.mCliCode)
    sx_PutString("I_PRODUCT", sProduct.Text)
    sx_PutString("I_DESC_1", sDesc1.Text)
    sx_PutString("I_DESC_2", sDesc2.Text)
    sx_PutString("I_DESC_3", sDesc3.Text)
    sx_PutString("I_DESC_4", sDesc4.Text)

    sx_PutDouble("I_QUANT", CDbl(sQuant.Text))
    sx_PutString("I_UN", sUn.EditText)
    sx_PutString("I_KM", sKmX)
    sx_PutString("I_EMBALA", sEmbala.EditText)
    sx_PutString("I_CORTE", sCorte.EditText)
    sx_PutDouble("I_UNIT", CDbl(sUnit.Text))
    sx_PutDouble("I_DESCT", CDbl(sDesct1.Text))
    sx_PutDouble("I_DESCT2", CDbl(sDesct2.Text))
    sx_PutDouble("I_DESCT3", CDbl(sDesct3.Text))
    sx_PutDouble("I_DESCT4", CDbl(sDesct4.Text))
    sx_PutDouble("I_IVA", CDbl(sTaxaIva.EditText))
    sx_PutString("I_IVA_TP", mIvaTp)
    sx_PutDateString("I_DATE", mEncDt)
    sx_PutInteger("I_PRAZO", mPrazo)
    sx_PutDateString("I_PREVISTA", mPrevDt)
    sx_PutDouble("I_CUSTO", CDbl(sCusto.Text))
    sx_PutString("I_REMARKS", sNotes.Text)
    ' A new line starts with nothing delivered.
    sx_PutDouble("I_ENTREGUE", 0)
    sx_PutString("I_VEND", Dranovik1.mVend)
    sx_PutString("I_MOEDA", Dranovik1.mMoeda)
    sx_PutDouble("I_CAMBIO", Dranovik1.mCambio)
    sx_PutString("I_TAXA", "C")
    ' The decimal setting is stored with the line, so the precision used at entry stays with the
    ' record.
    sx_PutInteger("I_ROUND", Val(Dranovik1.mDec))

    sx_PutString("I_ENCNUM", "")
    sx_PutString("I_FLAG", "C")
    sx_PutString("I_STATUS", "A")
    sx_PutString("I_LINHA", mLinha)
    sx_PutDouble("I_ECOVALOR", mEcovalorUnit)
    sx_PutString("I_LOCAL", Dranovik1.mLocalX)
    sx_Unlock(sx_RecNo)
    sx_Commit()
    sx_Close()

    ' Order totals are recomputed after the new line is committed, so they include it.
    Call Dranovik1.xCalcEncCli(Dranovik1.mNumber)

    ' Clearing the filter here is what ends the product search mode chosen by the buttons below.
    Dranovik1.mFilter = ""
    ' Disposing the form closes it once the line is saved.
    Dispose()

  End Sub
#End Region

  Private Sub PCFL24_KeyDown(ByVal sender As Object, _
                               ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

  End Sub

#Region "CALCULAR VALORES"
  Private Sub btnCalc_Click(sender As Object, e As EventArgs) Handles btnCalc.Click

    ' Uses the same pricing and display steps as the save, but writes nothing to the table.
    Call Dranovik1.xCalcItem(CDbl(sQuant.Text), CDbl(sUnit.Text), CDbl(sDesct1.Text), _
                            CDbl(sDesct2.Text), CDbl(sDesct3.Text), CDbl(sDesct4.Text), mIvaTp, _
                            CDbl(sTaxaIva.EditText), Dranovik1.mMoeda, Dranovik1.mCambio)

    sComDesc.Text = Format(Dranovik1.mLiq, "###,##0.00")

    sSemDesc.Text = Format(CDbl(sQuant.Text) * CDbl(sUnit.Text), "###,##0.00")
    sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")
    sLucro.Text = Format(CDbl(sComDesc.Text) - CDbl(sCusto.Text) * CDbl(sQuant.Text), "###,##0.00")
    If Dranovik1.mDec = 5 Then
      sUnitCom.Text = Format(Dranovik1.mUnitAfterDiscount, "###,##0.00000")
    Else
      sUnitCom.Text = Format(Dranovik1.mUnitAfterDiscount, "###,##0.00")
    End If

    ' After the line figures are shown, the discount breakdown and the order totals are refreshed.
    xCalcDescontos()

    Call Dranovik1.xCalcEncCli(Dranovik1.mNumber)

  End Sub
#End Region

#Region "PRODUTOS"
  Private Sub btnFam_Click(ByVal sender As Object, _
                       ByVal e As System.EventArgs) Handles btnFam.Click

    ' The filter stays in Dranovik1 until a save clears it.
    Dranovik1.mFilter = "Fam"

    xOpenProds(Dranovik1.mFilter)

  End Sub

  '------------------------------GENERICO---------------------
  Private Sub btnGen_Click(ByVal sender As Object, _
                       ByVal e As System.EventArgs) Handles btnGen.Click

    Dranovik1.mFilter = "Gen"

    xOpenProds(Dranovik1.mFilter)

  End Sub
  '-------------------------------NOME------------------------
  Private Sub btnNom_Click(ByVal sender As Object, _
                       ByVal e As System.EventArgs) Handles btnNom.Click

    Dranovik1.mFilter = "Nom"

    xOpenProds(Dranovik1.mFilter)

  End Sub
  '---------------------------------ALL ------------
  Public Function xOpenProds(ByVal mTypeSearch) As Object

    ' Pesquisar
    If Trim(sProduct.Text) = "" Then
      ' A search needs a code to seek on; with an empty box the function returns before opening
      ' the table.
      MsgBox("Necessário um código", MsgBoxStyle.Exclamation)
      sProduct.Focus()
      Exit Function
    End If

    DranovikX.XUSE(Dranovik1.fPCFPRO, "SHARE")

    ' Each filter selects its own index, so the same typed text is matched against a different
    ' key. Any other value leaves the current order unchanged.
    Select Case mTypeSearch
      Case "Fam"
        sx_SetOrder(sx_TagArea("PCFPRO1"))
      Case "Gen"
        sx_SetOrder(sx_TagArea("PCFPRO4"))
      Case "Nom"
        sx_SetOrder(sx_TagArea("PCFPRO2"))
    End Select

    sx_Seek(Trim(sProduct.Text))

    ' When the seek ends at end of file (-1), nothing matched. The table is closed on both
    ' branches before any message or list is shown.
    If sx_Eof = -1 Then
      sx_Close()
      MsgBox("Não existem produtos para essa selecção", MsgBoxStyle.Exclamation)
      sProduct.Focus()
    Else
      sx_Close()
      xShowProducts()
    End If
    '=====================================================

  End Function
#End Region

End Class
