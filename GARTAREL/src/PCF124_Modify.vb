''' <summary>
''' Edits one line item of a client document stored in PCFMOV, shows its totals and a cost/profit
''' pie chart, and writes the changes back. Load reads the client's credit limits from NORVALIA,
''' fills the unit, packing, warehouse and VAT pick lists, and calls xGetItem. xGetItem copies the
''' record at mMovRec into shared globals and the screen, and decides whether the item can be
''' edited. btnCalc and btnSave recompute through xCalcItem; saving then validates, checks the
''' client's credit limit, rewrites the record, updates stock and logs. Next and Prev move mMovRec
''' within the same document and reload through xGetItem, which must run before anything reads
''' mDocDt, xQuant, xLoc or mValorOriginal.
''' </summary>
Public Class PCF124_Modify

    '********************************************************************************************
    '
    '   PCF124_Modify.vb
    '   Form PCF124 - Documentos de Cliente - Modificar Item
    '   Lasernet 2000
    '   27-Jun-2007
    '
    '********************************************************************************************

    Dim mDocDt As String
    ''' <summary>
    ''' Quantity as loaded from the record. At save it is passed to xUpdatePro alongside the new
    ''' quantity, so the stock update receives both the old and the new value.
    ''' </summary>
    Dim xQuant As Double
    ''' <summary>
    ''' Warehouse code as loaded from A_LOC, passed to xUpdatePro next to the newly chosen
    ''' warehouse.
    ''' </summary>
    Dim xLoc As String
    Dim xLinha As String
    ''' <summary>
    ''' VAT type flag read from A_IVA_TP in xGetItem and passed unchanged to every xCalcItem call on
    ''' this form.
    ''' </summary>
    Dim mIvaTp As String
    ''' <summary>
    ''' With-VAT value of the item as loaded. The credit check subtracts it from the document total
    ''' and adds the newly computed value, so the item is not counted twice.
    ''' </summary>
    Dim mValorOriginal As Double = 0
    ''' <summary>
    ''' Unit price text as first displayed, compared with the current text at save for one
    ''' particular contributor.
    ''' </summary>
    Dim mPreOriginal As String = ""

    ''' <summary>
    ''' The client seek uses mCliCode as it stands on entry, and xGetItem only runs later in this
    ''' handler. The order matters: the VAT table below reads mDocDt, which xGetItem sets.
    ''' </summary>
    Private Sub PCF124_Modify_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.xSetTooltips()

        NicePanel1.HeaderText = Trim(mNumber) & " - " & Trim(mCliName)

        ' A status of C blocks saving; xGetItem repeats this test with the status read from the
        ' record.
        If mStatus = "C" Then
            btnSave.Enabled = False
        End If

        '
        ' Ler o Cliente
        ' ------------
        XUSE(fNORVALIA, "SHARE")
        ' Finds the client on the NORVALIA1 index. On a miss, only mCliClass is cleared, and the
        ' credit-limit globals keep whatever values they already held.
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mCliCode)

        If sx_Eof() = 0 Then
            mCliClass = sx_GetString("C_CLASS")
            Dim mCliNivel As String = sx_GetString("C_NIVEL")
            Dim mCliType As String = sx_GetString("C_TYPE")
            Dim mCliSIN As String = sx_GetString("C_SIN")
            ' These limit values feed the credit-limit checks in btnSave.
            mPlafond = sx_GetDouble("C_PLAFOND")
            mPlafMoe = sx_GetString("C_PLAF_MOE")
            mPlafInt = sx_GetDouble("C_PLAF_INT")
            mPlafond2 = sx_GetDouble("C_PLAFOND2")
            mPlafInt2 = sx_GetDouble("C_PLAF_IN2")
        Else
            mCliClass = ""
        End If
        sx_Close()

        sUn.AllHeaderCaptions = "Unidades"
        sUn.MaxVisible = 5
        ' Five fixed units, where the row index equals the array index; the blank first entry
        ' means no unit.
        Dim name() As String = {"   ", "Mts", "Km ", "Lts", "Hr "}
        For x As Integer = 0 To 4 Step +1
            sUn.AddRow()
            sUn.ItemText(x, 0) = name(x)
        Next
        sUn.EditText = name(0)

        sEmbala.AllHeaderCaptions = "Embalagem"
        sEmbala.MaxVisible = 4
        ' Fixed packing codes, added in array order; btnSave accepts only these codes or blank.
        Dim Embalagem() As String = {"   ", "BOB", "PEC", "ROL"}
        'Alterado em 20-05-2009 - BOB em vez de BOI
        For x As Integer = 0 To 3 Step +1
            sEmbala.AddRow()
            sEmbala.ItemText(x, 0) = Embalagem(x)
        Next

        sEmbala.EditText = name(0)

        '
        ' Searches the arm
        ' ----------------
        XUSE(fPCFARM, "SHARE")

        sArm.AllHeaderCaptions = "Cod;Armazém"
        ' MaxVisible is set to the record count so that every warehouse shows without scrolling.
        sArm.MaxVisible = sx_RecCount()

        sx_GoTop()
        Dim Count = 0
        ' Walks all warehouse records in the table's current order; Count is the row index for
        ' each new row.
        Do While sx_Eof = 0
            sArm.AddRow()
            sArm.ItemText(Count, 0) = sx_GetString("A_CODE")
            sArm.ItemText(Count, 1) = sx_GetString("A_NAME")
            Count = Count + 1
            sx_Skip(1)
        Loop
        sx_Close()

        ' Set default Armazem
        ' ------------------	
        sArm.EditText = mArmazemDefeito

        '
        ' Display Entry Set mask - and inverted signs
        ' ------------------------------------------
        sUnit.NumberDetectRegionalOptions = False
        sUnit.NumberDigitGroupingSymbol = "~"
        ' The masks use the application's decimal symbol and mDec decimals instead of the
        ' machine's regional settings.
        sUnit.NumberDecimalSymbol = mDecSym
        sUnit.NumberDigitGroupingSymbol = mDecSep
        sUnit.NumberOfDecimalDigits = mDec

        sCusto.NumberDetectRegionalOptions = False
        sCusto.NumberDigitGroupingSymbol = "~"
        sCusto.NumberDecimalSymbol = mDecSym
        sCusto.NumberDigitGroupingSymbol = mDecSep
        sCusto.NumberOfDecimalDigits = mDec

        '
        ' Searches the item and display it
        ' --------------------------------
        Call xGetItem(mMovRec)

        '
        ' Inicializa o Codigo do IVA
        ' --------------------------

        sTaxaIva.AllHeaderCaptions = "Taxas de IVA"
        sTaxaIva.MaxVisible = 4

        ' Four VAT rates chosen by mUserCountry. For POR, the document date decides the top rate;
        ' any country not listed gets four zeros.
        Dim Iva(3) As String

        '
        ' Initialize the Tax array - ALL values ASSIGNED -
        ' Ver se instalado em Portugal
        ' Ver se posterior ou anterior a 01-07-2010
        ' ----------------------------------------
        If mUserCountry = "POR" Then
            ' A date from mIva6Changed up to, but not including, mIva7Changed gives 21 as the top
            ' rate. Any other date gives 23, including dates before mIva6Changed.
            If DateValue(mDocDt) >= mIva6Changed And DateValue(mDocDt) < mIva7Changed Then
                Iva(0) = "0"
                Iva(1) = "6"
                Iva(2) = "13"
                Iva(3) = "21"
            Else
                Iva(0) = "0"
                Iva(1) = "6"
                Iva(2) = "13"
                Iva(3) = "23"
            End If
        ElseIf mUserCountry = "SPA" Then
            Iva(0) = "0"
            Iva(1) = "7"
            Iva(2) = "16"
            Iva(3) = "20"
        ElseIf mUserCountry = "MAD" Then
            Iva(0) = "0"
            Iva(1) = "5"
            Iva(2) = "13"
            Iva(3) = "0"
        Else
            Iva(0) = "0"
            Iva(1) = "0"
            Iva(2) = "0"
            Iva(3) = "0"
        End If

        ' Rows follow the Iva array order; xGetItem has already put the item's current rate in
        ' EditText.
        For i As Integer = 0 To 3 Step +1
            sTaxaIva.AddRow()
            sTaxaIva.ItemText(i, 0) = Iva(i)
        Next i

        ' The invoice field is shown only for document type C, which xGetItem reads from A_DOC_TP.
        If mType = "C" Then
            sFatura.Visible = True
            Label22.Visible = True
        Else
            sFatura.Visible = False
            Label22.Visible = False
        End If

        '*****************************************
        If Trim(mBobId) = "" Then
            ' Packing and return date apply only when mBobId is non-blank; btnSave checks packing
            ' under the same condition.
            lblEmbala.Visible = False
            sEmbala.Visible = False
            lblDateDev.Visible = False
            sDateDev.Visible = False
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes without writing anything.
        Dispose()
    End Sub

    ''' <summary>
    ''' Opens PCFMOV shared and goes to the record number given, then copies the stored fields into
    ''' the globals. It runs xCalcItem so that mLiq, mIvaAmt and mValComIva reflect the stored
    ''' values, then fills the screen and closes the table. Finally it derives the totals, draws the
    ''' chart and sets protection.
    ''' </summary>
    Function xGetItem(ByVal mMovRec) As Object

        XUSE(fPCFMOV, "SHARE")
        '
        ' Seek on item record
        ' Move o record
        ' -------------------
        sx_Go(mMovRec)
        '
        ' Load all values to global variables
        ' -----------------------------------   
        mNumber = sx_GetString("A_NUMBER")
        mCliCode = sx_GetString("A_CLIENT")
        mStatus = sx_GetString("A_STATUS")
        mQuant = sx_GetDouble("A_QUANT")
        mUnit = sx_GetDouble("A_UNIT")
        mDesct1 = sx_GetDouble("A_DESCT")
        mDesct2 = sx_GetDouble("A_DESCT2")
        mDesct3 = sx_GetDouble("A_DESCT3")
        mDesct4 = sx_GetDouble("A_DESCT4")
        mIvaTp = sx_GetString("A_IVA_TP")
        mTaxaIva = sx_GetDouble("A_IVA")
        mMoeda = sx_GetString("A_MOEDA")
        ' Currency and exchange rate are also passed to xCalcItem, so the totals below come out in
        ' the terms xCalcItem applies.
        mCambio = sx_GetDouble("A_CAMBIO")
        '-------------------------------------------------------------------------------------------------------------------------------------------'
        'Calcula o Total e o IVA do item
        xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)
        '-------------------------------------------------------------------------------------------------------------------------------------------'
        '
        ' Assign values to screen fields
        ' ------------------------------
        sProduct.Text = sx_GetString("A_PRODUCT")
        sDesc1.Text = sx_GetString("A_DESC_1")
        sDesc2.Text = sx_GetString("A_DESC_2")
        sDesc3.Text = sx_GetString("A_DESC_3")
        sDesc4.Text = sx_GetString("A_DESC_4")
        sQuant.Text = mQuant
        sUn.EditText = sx_GetString("A_UN")
        sEmbala.EditText = sx_GetString("A_EMBALA")
        sLinha.Text = sx_GetString("A_LINHA")
        xLinha = sx_GetString("A_LINHA")
        sUnit.Text = mUnit
        ' Kept as the displayed text, so the check at save compares text with text.
        mPreOriginal = sUnit.Text


        ' A stored K means checked; save writes K or a single space.
        If sx_GetString("A_KM") = "K" Then
            sKm.Checked = True
        Else
            sKm.Checked = False
        End If

        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4
        sTaxaIva.EditText = mTaxaIva
        sCusto.Text = sx_GetDouble("A_CUSTOS")
        sTaxaIva.Text = sx_GetDouble("A_IVA")

        ' A stored minus sign sets the checkbox; save writes a minus or a plus.
        If sx_GetString("A_IVA_TP") = "-" Then
            sIvaTp.Checked = True
        Else
            sIvaTp.Checked = False
        End If
        sCliEnc.Text = sx_GetString("A_CLIENC")
        sDateDev.Text = xx_GetDateString("A_DEV_DT")
        mDocDt = xx_GetDateString("A_DATE")
        xLoc = sx_GetString("A_LOC")
        sArm.EditText = xLoc
        ' xQuant and xLoc keep the loaded quantity and warehouse for the stock update at save.
        xQuant = sx_GetDouble("A_QUANT")
        mType = sx_GetString("A_DOC_TP")

        sObs.Text = sx_GetString("A_OBS")

        mMovRec = sx_RecNo()

        sx_Close()
        '
        ' Calculated Values 
        ' -----------------
        sComDesc.Text = Format(mLiq, "###,##0.00")
        ' Gross is quantity times unit price, and discount is gross minus net, both parsed back
        ' from the formatted text. Example: quantity 10, unit 5 and mLiq 42.50 give gross 50.00
        ' and discount 7.50.
        sSemDesc.Text = Format(CDbl(sQuant.Text) * CDbl(sUnit.Text), "###,##0.00")
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")

        ' Total cost is unit cost times quantity, and profit is net minus that cost. Example: unit
        ' cost 3 and quantity 10 give 30, so profit is 42.50 - 30 = 12.50.
        mCusto = CDbl(sCusto.Text) * CDbl(sQuant.Text)
        mLucro = CDbl(sComDesc.Text) - mCusto
        sLucro.Text = Format(mLucro, "###,##0.00")
        ' A zero quantity skips the division and shows 0.00. With mDec = 2 the net unit price uses
        ' two decimals; otherwise it uses five. Example: 100 / 3 shows 33.33 or 33.33333.
        If CDbl(sQuant.Text) <> 0 Then
            If mDec = 2 Then
                sUnitCom.Text = Format(mLiq / CDbl(sQuant.Text), "###,##0.00")
            Else
                'Le o valor liquido com desconto (mLiq) e retira a parcela da Qt e depois retira o desconto de Linha e Famílias
                '(resulta o preço que o cliente vai pagar sem iva)
                sUnitCom.Text = Format(mLiq / CDbl(sQuant.Text), "###,##0.00000")
            End If
        Else
            sUnitCom.Text = "0.00"
        End If
        sIVAValue.Text = Format(mIvaAmt, "###,##0.00")

        sTotal.Text = Format(mValComIva, "###,##0.00")
        ' Captured after xCalcItem has run on the stored values, and captured again every time
        ' Next or Prev reloads an item.
        mValorOriginal = mValComIva
        '
        ' Update Chart
        ' ------------
        If mLiq > 0 Then
            mMargem = (mLucro / mLiq) * 100
        Else
            mMargem = 0
        End If
        mMargem = Round(mMargem, 2)
        Dim xxMargem() As Double
        xxMargem = {100 - mMargem, mMargem}

        Chart1.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        Chart1.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.High

        Chart1.Series("Series1").LabelFormat = "###.##"
        Chart1.Series("Series1").ShowLabelAsValue = True
        Chart1.Legends("Default").Enabled = False

        ' Pie Chart
        ' ---------
        Dim ydata1() As String = {"Custo", "Lucro"}
        ' The two slices are labelled Custo and Lucro, in the same order as xxMargem.
        Chart1.Series("Series1").Points.DataBindXY(ydata1, xxMargem)
        Chart1.DataBind()
        Chart1.Refresh()

        '
        ' Protege o ecra
        ' --------------
        If mStatus = "C" Then
            Call xProtect()
            btnSave.Enabled = False
        Else
            If mFunction = "Modify Item" Then
                btnSave.Enabled = True
                Call xUnProtect()
            Else
                btnSave.Enabled = False
                Call xProtect()
            End If
        End If

    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Dim mPre, mEncNumber, xEmbalaUpd

        ' Disabled to block a second click while saving; every early exit below turns it back on.
        btnSave.Enabled = False

        '
        ' Calcula valores finais
        ' ----------------------
        Call xCalcItem(CDbl(sQuant.Text), CDbl(sUnit.Text), CDbl(sDesct1.Text), CDbl(sDesct2.Text), CDbl(sDesct3.Text), CDbl(sDesct4.Text), mIvaTp, CDbl(sTaxaIva.EditText), mMoeda, mCambio)
        Dim mValComIvaAntes = mValComIva    'USADO PARA A VERIFICAÇÃO DO LIMITE DE CRÉDITO

        ' Refreshes the screen from the values xCalcItem just produced, with the same layout as
        ' btnCalc.
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format(CDbl(sQuant.Text) * CDbl(sUnit.Text), "###,##0.00")
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")
        sLucro.Text = Format(CDbl(sComDesc.Text) - (CDbl(sCusto.Text) * CDbl(sQuant.Text)), "###,##0.00")

        ' Here five decimals are used only when mDec is 5, and the value is mUnitAfterDiscount
        ' from xCalcItem.
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
        End If

        ' Packing is validated only for items with a non-blank mBobId, matching the fields that
        ' Load shows.
        If Trim(mBobId) <> "" Then
            If Trim(sEmbala.EditText) <> "" And sEmbala.EditText <> "BOB" And sEmbala.EditText <> "PEC" And sEmbala.EditText <> "ROL" Then
                mErrosTexto = mErrosTexto & vbCrLf & "Embalagem tem de ser BOB, PEC, ROL ou espaço"
            End If
        End If

        ' Zero VAT always triggers a warning, but it counts as an error only when Obs is empty.
        If CDbl(sTaxaIva.EditText) = 0 Then
            MsgBox("Atenção IVA zero", MsgBoxStyle.Information)
            If Len(Trim(sObs.Text)) = 0 Then
                mErrosTexto = mErrosTexto & vbCrLf & "IVA a zero - introduza motivo em Obs"
            End If
        End If

        ' A rate of 21 is rejected for documents dated on or after mIva7Changed, matching the rate
        ' table in Load.
        If CDbl(sTaxaIva.EditText) = 21 And DateValue(mDocDt) >= mIva7Changed Then            'Rev 6/5/10
            mErrosTexto = mErrosTexto & vbCrLf & "IVA a 21% inválido"
        End If

        ' All collected errors are shown together and then cleared, so the next attempt starts
        ' fresh.
        If mErrosTexto <> "" Then
            Call MsgBox(mErrosTexto, vbCritical, mSystemName)
            mErrosTexto = ""
            btnSave.Enabled = True
            Exit Sub
        End If


        '
        ' Teste sobre Produtos não indicados
        ' ----------------------------------
        If Trim(sProduct.Text) = "" And CDbl(sUnit.Text) = 0 Then
            ' A zero price asks for confirmation, with a different question when the product code
            ' is also blank; answering No cancels the save.
            If MsgBox("Sem código de produto e preço zero?", vbYesNo, mSystemName) = vbNo Then
                btnSave.Enabled = True
                Exit Sub
            End If
        ElseIf CDbl(sUnit.Text) = 0 Then
            If MsgBox("Preço unitário igual a zero ?!", vbYesNo, mSystemName) = vbNo Then
                btnSave.Enabled = True
                Exit Sub
            End If
        End If

        '
        ' Teste sobre preço de venda inferior ao preço de custo
        ' -----------------------------------------------------
        If mUnitAfterDiscount < CDbl(sCusto.Text) Then
            ' Compares the discounted unit price from xCalcItem with the unit cost on screen;
            ' answering No cancels the save.
            If MsgBox("Preço de Venda inferior ao Preço de Custo ?!", vbYesNo, mSystemName) = vbNo Then
                btnSave.Enabled = True
                Exit Sub
            End If
        End If

        '******************************************************************************************************************
        If Trim(mContrib) = "502884347" Then
            ' Only for this one mContrib value, a unit price whose text differs from the loaded
            ' text needs confirmation.
            mPre = mPreOriginal
            If sUnit.Text <> mPre Then
                If MsgBox("Preço de Venda foi alterado! Confirma novo Preço?", vbYesNo, mSystemName) = vbNo Then
                    btnSave.Enabled = True
                    Exit Sub
                End If
            End If
        End If

        '******************************************************************************************************************
        '
        '   ALERTA LIMITE CREDITO
        '
        '******************************************************************************************************************
        Dim mTotEnc
        ' The check is skipped once a password has authorised an excess (mAlreadyAsked), when
        ' warnings are not S, or for client 99999999.
        If mAlreadyAsked = False And mWarnings = "S" And mCliCode <> "99999999" Then      'Não é cliente global
            Call xBalance(mCliCode)

            ' xEncOpen returns the value of open orders to add to the balance.
            mTotEnc = xEncOpen("no", mCliCode)                           'Valor dos Encomendas a abater ao plafond
            Call xCalcDocCli(mNumber)

            If Trim(mContrib) = "502884347" Then
                ' Balance plus open orders plus the document total, with this item's original
                ' value swapped for the new one. Example: 800 + 100 + 300 - 50 + 80 = 1230. This
                ' branch uses mBalance2 and the second set of limits.
                mBalTotal = Round(mBalance2 + mTotEnc + mTotComIva - mValorOriginal + mValComIvaAntes, 2)                                 'Agregar as encomendas ao Saldo
                '
                ' Verifica se existe crédito extra e se já foi excedido
                ' -----------------------------------------------------
                If mPlafInt2 = 0 Then
                    Dim mPercent, mAumento
                    mPercent = 15
                    mAumento = (mPercent + 100) / 100
                    mLimite = mPlafond2 * mAumento
                    If mBalTotal > mLimite Then
                        mVal1 = mBalTotal
                        mVal2 = mLimite
                        mMsg = "O Cliente " & Trim(mCliCode) & " excedeu o Limite de Crédito 2 standard em mais de " & mPercent & "%"
                        mAutorizado = False
                        ' mVal1, mVal2 and mMsg are set before the dialog opens. Only mAutorizado
                        ' = True lets the save continue, and it sets mAlreadyAsked so that later
                        ' saves skip the check.
                        Dim Form As New PCFSYS_Pede_Password
                        Form.ShowDialog()
                        If mAutorizado = True Then
                            mAlreadyAsked = True
                        Else
                            btnSave.Enabled = True
                            Exit Sub
                        End If
                    End If
                Else
                    '
                    ' Verifica se existe Plafond Extra e se já foi excedido
                    ' -----------------------------------------------------
                    mLimite = mPlafond2 + mPlafInt2
                    ' With an extra limit there is no tolerance: the limit is mPlafond2 plus
                    ' mPlafInt2.
                    If mBalTotal > mLimite Then
                        mVal1 = mBalTotal
                        mVal2 = mLimite
                        mMsg = "O Cliente " & Trim(mCliCode) & " excedeu o Limite de Crédito 2 standard mais o Plafond Extra"

                        mAutorizado = False
                        Dim Form As New PCFSYS_Pede_Password
                        Form.ShowDialog()
                        If mAutorizado = True Then
                            mAlreadyAsked = True
                        Else
                            btnSave.Enabled = True
                            Exit Sub
                        End If
                    End If
                End If
            Else
                ' Same formula as the other branch, but with mBalance and the first set of limits.
                mBalTotal = Round(mBalance + mTotEnc + mTotComIva - mValorOriginal + mValComIvaAntes, 2)                                  'Agregar as encomendas ao Saldo

                '
                ' Verifica se existe Plafond Extra e se já foi excedido
                ' -----------------------------------------------------
                If mPlafInt = 0 Then
                    ' With no extra limit, the limit is mPlafond exactly, with no tolerance.
                    mLimite = mPlafond
                    If mBalTotal > mLimite Then
                        mVal1 = mBalTotal
                        mVal2 = mLimite
                        mMsg = "Excedeu o Limite de Crédito standard"
                        mAutorizado = False
                        Dim Form As New PCFSYS_Pede_Password
                        Form.ShowDialog()
                        If mAutorizado = True Then
                            mAlreadyAsked = True
                        Else
                            btnSave.Enabled = True
                            Exit Sub
                        End If
                    End If
                Else
                    ' The extra limit is added directly to the standard one.
                    mLimite = mPlafond + mPlafInt
                    If mBalTotal > mLimite Then
                        mVal1 = mBalTotal
                        mVal2 = mLimite
                        mMsg = "Excedeu o Limite de Crédito standard mais o Plafond Extra"
                        mAutorizado = False
                        Dim Form As New PCFSYS_Pede_Password
                        Form.ShowDialog()
                        If mAutorizado = True Then
                            mAlreadyAsked = True
                        Else
                            btnSave.Enabled = True
                            Exit Sub
                        End If
                    End If
                End If

            End If

        End If

        ' Reopens the table read-write and goes to the record again by mMovRec, because it was
        ' closed after loading.
        XUSE(fPCFMOV, "RW")
        sx_Go(mMovRec)
        ' A_ENCNUM is read here and written back unchanged below.
        mEncNumber = sx_GetString("A_ENCNUM")

        ' The steps run in order: lock the record, write the fields, commit, unlock, then close.
        sx_Rlock(sx_RecNo())

        sx_PutString("A_DESC_1", sDesc1.Text)
        sx_PutString("A_DESC_2", sDesc2.Text)
        sx_PutString("A_DESC_3", sDesc3.Text)
        sx_PutString("A_DESC_4", sDesc4.Text)
        sx_PutDouble("A_QUANT", CDbl(sQuant.Text))                      '05-12-2012
        sx_PutString("A_UN", sUn.EditText)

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
        If sIvaTp.Checked = True Then
            sx_PutString("A_IVA_TP", "-")
        Else
            sx_PutString("A_IVA_TP", "+")
        End If
        sx_PutDouble("A_CUSTOS", CDbl(sCusto.Text))
        ' The unit cost is written both to A_CUSTOS and to A_PMC.
        sx_PutDouble("A_PMC", CDbl(sCusto.Text))
        sx_PutString("A_CLIENC", sCliEnc.Text)
        sx_PutString("A_ENCNUM", mEncNumber)
        sx_PutString("A_LOC", sArm.EditText)
        sx_PutString("A_LINHA", sLinha.Text)
        sx_PutString("A_EMBALA", sEmbala.EditText)
        sx_PutString("A_OBS", sObs.Text)

        ' Update Log
        ' ----------
        sx_PutString("A_UOPER", mOper)
        ' Stamps the operator, terminal, date, time and program code of this change.
        sx_PutString("A_UTERM", mTermId)
        sx_PutDateString("A_UDATE", Now.ToShortDateString)
        sx_PutString("A_UTIME", Now.ToShortTimeString)
        sx_PutString("A_UPROG", "W/124")

        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()

        '
        ' Stock Update 
        ' ------------
        Dim xProduct = Trim(sProduct.Text)
        Dim xArmazem = sArm.EditText

        mQuant = sQuant.Text
        ' Stock moves only when mStockTp is S. xUpdatePro gets the new quantity and warehouse
        ' together with the loaded xQuant and xLoc.
        If mStockTp = "S" Then
            Call xUpdatePro("Mod", xProduct, mType, mQuant, xArmazem, mDocDt, xQuant, xLoc)
            '
            ' Update Stocks no PCFBOB e no PCFCOR ainda não está implementado
            ' ----------------
            If Trim(mBobId) <> "" And xEmbalaUpd = "S" Then
                MsgBox("Actualiza Stocks no PCFBOB e no PCFCOR ainda não está implementado")
            End If
        End If

        '
        ' Log Activity
        ' ------------
        Call xLog("MODIFICADO", "ITEM DOCUMENTO CLIENTE", mNumber, mCliCode, sProduct.Text, "", "")


        ' Recomputes the document after the item has been rewritten.
        Call xCalcDocCli(mNumber)

        mFilter = ""

        Dispose()

    End Sub

    ''' <summary>
    ''' Moves to the next item of the same document and reloads it. mMovRec changes only when such
    ''' an item exists.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        XUSE(fPCFMOV, "SHARE")
        ' Deleted records are hidden, so Skip passes over them.
        sx_SetDeleted(True)

        ' In PCFMOV5 order, the next record may belong to another document; the number check below
        ' stops there.
        sx_SetOrder(sx_TagArea("PCFMOV5"))
        sx_Go(mMovRec)
        sx_Skip(1)

        If sx_Eof() <> 0 Then
            sx_Close()
            MsgBox("Fim do Documento", MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        If sx_GetString("A_NUMBER") <> mNumber Then
            sx_Close()
            MsgBox("Fim do Documento", MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        ' The new position is stored before closing, so xGetItem reads the neighbouring record.
        mMovRec = sx_RecNo()
        sx_Close()

        Call xGetItem(mMovRec)

        Call xCalcEncCli(mNumber)

    End Sub

    ''' <summary>
    ''' Mirror of btnNext: it steps back and stops at the beginning of the file or at a different
    ''' document number.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        XUSE(fPCFMOV, "SHARE")
        sx_SetDeleted(True)

        sx_SetOrder(sx_TagArea("PCFMOV5"))

        sx_Go(mMovRec)
        sx_Skip(-1)

        If sx_Bof() <> 0 Then
            sx_Close()
            MsgBox("Início do Documento", MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        If sx_GetString("A_NUMBER") <> mNumber Then
            sx_Close()
            MsgBox("Início do Documento", MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        mMovRec = sx_RecNo()
        sx_Close()

        Call xGetItem(mMovRec)
        Call xCalcEncCli(mNumber)

    End Sub

    ''' <summary>
    ''' Locks the text and quantity fields and disables the lists, checkboxes, VAT and notes. It
    ''' leaves the price, discount, cost and warehouse controls as they are.
    ''' </summary>
    Function xProtect()
        '
        ' Texts 
        sProduct.Locked = True
        sDesc1.Locked = True
        sDesc2.Locked = True
        sDesc3.Locked = True
        sDesc4.Locked = True
        '
        ' Numbers
        sQuant.Locked = True
        '
        ' Combos
        sUn.Enabled = False
        sEmbala.Enabled = False
        '
        ' Checks
        sKm.Enabled = False
        sTaxaIva.Enabled = False
        sIvaTp.Enabled = False
        ' notes
        sObs.Enabled = False

    End Function

    ''' <summary>
    ''' Reverses xProtect, except that the product code stays locked; focus then goes to the first
    ''' description.
    ''' </summary>
    Function xUnProtect()
        '
        ' Texts
        ' -----
        sProduct.Locked = True
        sDesc1.Locked = False
        sDesc2.Locked = False
        sDesc3.Locked = False
        sDesc4.Locked = False
        '
        ' Numbers
        ' ------
        sQuant.Locked = False
        '
        ' Combos
        ' ------
        sUn.Enabled = True
        sEmbala.Enabled = True
        '
        ' Checks
        ' ------
        sKm.Enabled = True
        sTaxaIva.Enabled = True
        sIvaTp.Enabled = True
        ' notes
        sObs.Enabled = True
        sDesc1.Focus()

    End Function

    ''' <summary>
    ''' Escape closes without saving. Enter and Down send a Tab and Up sends Shift+Tab, to move
    ''' between fields.
    ''' </summary>
    Private Sub PCF124_Modify_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Dispose()
        ElseIf e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Same recomputation as btnSave, but nothing is written and mValorOriginal stays as loaded.
    ''' </summary>
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        '
        ' Calcula valores finais
        ' ----------------------
        Call xCalcItem(CDbl(sQuant.Text), CDbl(sUnit.Text), CDbl(sDesct1.Text), CDbl(sDesct2.Text), CDbl(sDesct3.Text), CDbl(sDesct4.Text), mIvaTp, CDbl(sTaxaIva.EditText), mMoeda, mCambio)

        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format(CDbl(sQuant.Text) * CDbl(sUnit.Text), "###,##0.00")
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")
        sLucro.Text = Format(CDbl(sComDesc.Text) - (CDbl(sCusto.Text) * CDbl(sQuant.Text)), "###,##0.00")
        If CDbl(sQuant.Text) <> 0 Then
            If mDec = 2 Then
                sUnitCom.Text = Format(mLiq / CDbl(sQuant.Text), "###,##0.00")
            Else
                'Le o valor liquido com desconto (mLiq) e retira a parcela da Qt e depois retira o desconto de Linha e Famílias
                '(resulta o preço que o cliente vai pagar sem iva)
                sUnitCom.Text = Format(mLiq / CDbl(sQuant.Text), "###,##0.00000")
            End If
        Else
            sUnitCom.Text = "0.00"
        End If
        sIVAValue.Text = Format(mIvaAmt, "###,##0.00")

        sTotal.Text = Format(mValComIva, "###,##0.00")

    End Sub

    ''' <summary>
    ''' Creates a new ToolTip and attaches the help texts to the entry fields and buttons.
    ''' </summary>
    Function xSetTooltips()
        Dim toolTip1 As New ToolTip()

        Dim cDesc1, cDesc2, cDesc3, cDesc4, cSave, cCalc, cCancel, cQt, cMoney, cTaxaIva, cUn
        cDesc1 = "O nome do produto"
        cDesc2 = "Continuação do nome ou o código da bobine" & vbCrLf & "de onde se pretende fazer o corte (no" & vbCrLf & "caso de um produto tipo cabo)"
        cDesc3 = "Mais informação sobre o produto ou o local onde se encontra" & vbCrLf & "localizada a bobine de onde se pretende fazer o corte (no" & vbCrLf & "caso de um produto tipo cabo)"
        cDesc4 = "Mais informação sobre o produto"
        cQt = "Quantidade. Tem de ser maior ou igual a zero"
        cMoney = "O preço por unidade, sem descontos"
        Dim cDesct1, cDesct2, cDesct3, cDesct4
        cDesct1 = "% de desconto 1"
        cDesct2 = "% de desconto 2"
        cDesct3 = "% de desconto 3"
        cDesct4 = "% de desconto 4"
        cTaxaIva = "Taxa de IVA a adicionar ao preço do produto"
        cUn = "Campo opcional. Pode indicar Metros, Litros, Horas, etc."
        Dim cCusto = "Preço unitário de custo (se for conhecido)"
        cSave = "Valida, Recalcula e faz Save deste item"
        cCalc = "Use este botão para recalcular o item sem fazer Save"
        cCancel = "Abandona sem guardar"
        Dim cNext, cPrev
        cPrev = "O item anterior"
        cNext = "O item seguinte"


        toolTip1.SetToolTip(sDesc1, cDesc1)
        toolTip1.SetToolTip(sDesc2, cDesc2)
        toolTip1.SetToolTip(sDesc3, cDesc3)
        toolTip1.SetToolTip(sDesc4, cDesc4)
        toolTip1.SetToolTip(sQuant, cQt)
        toolTip1.SetToolTip(sUnit, cMoney)
        toolTip1.SetToolTip(sDesct1, cDesct1)
        toolTip1.SetToolTip(sDesct2, cDesct2)
        toolTip1.SetToolTip(sDesct3, cDesct3)
        toolTip1.SetToolTip(sDesct4, cDesct4)

        toolTip1.SetToolTip(sTaxaIva, cTaxaIva)
        toolTip1.SetToolTip(sUn, cUn)
        toolTip1.SetToolTip(sCusto, cCusto)
        toolTip1.SetToolTip(btnSave, cSave)
        toolTip1.SetToolTip(btnCalc, cCalc)
        toolTip1.SetToolTip(btnCancel, cCancel)
        toolTip1.SetToolTip(btnPrev, cPrev)
        toolTip1.SetToolTip(btnNext, cNext)

    End Function

    ''' <summary>
    ''' Each time the form is activated, focus returns to the first description.
    ''' </summary>
    Private Sub PCF124_Modify_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        sDesc1.SetFocus()
    End Sub
End Class
