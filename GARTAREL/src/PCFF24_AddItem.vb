' Adds one line item to the purchase order whose header record is at mPointer1, using a form that
' starts with only the product field open. At load it reads the order header and the supplier,
' fills the unit, packaging and VAT combos, and works out the next line number. A product is
' chosen either by typing its code or by searching with a prefix and double-clicking a row in
' Grid1. Either path copies the product's prices, cost and VAT into the fields and unlocks the
' rest through xUnProtect. Saving recalculates through xCalcItem, runs the confirmation and
' authorisation checks, appends the PCFEIT record and then calls xCalcEncFor with the order
' number.
Imports Lasernet.LasernetConstants
Imports Apollo.ApolloAPI

Public Class PCFF24_AddItem


    ''' <summary>
    ''' In-memory table bound to Grid1 by xShowProducts, with one row per product matched by a
    ''' search. The hidden Recno column lets a double-click reopen the exact record.
    ''' </summary>
    Dim DT1 As New DataTable("Produtos")
  

    Dim mSelectedProduct
    ''' <summary>
    ''' Unit price as loaded when the product was chosen. At save it is compared with sUnit for the
    ''' hard-coded mContrib value, so a changed price must be confirmed.
    ''' </summary>
    Dim xOriginalUnit As Double
    ''' <summary>
    ''' Three-character line number given to the new item, worked out in Load and written to
    ''' I_LINHA.
    ''' </summary>
    Dim mLinha As String
    Dim mEncDt As Date      ' Date of this Encomenda
    Dim mPrevDt As Date     ' Date of some future due date
    Dim mPlafond As Double
    ''' <summary>
    ''' Cost price taken from P_EPMC when a product is chosen. At save, a discounted unit price
    ''' below it needs password authorisation.
    ''' </summary>
    Dim mPmc As Double
    ''' <summary>
    ''' VAT-type flag passed to xCalcItem. Save sets it to "+" after its xCalcItem call, and that
    ''' value is what gets written to I_IVA_TP.
    ''' </summary>
    Dim mIvaTp As String
    ''' <summary>
    ''' Copied from the header's E_ENCNUM into each new item's I_ENCNUM.
    ''' </summary>
    Dim mEncNum As String

    ''' <summary>
    ''' Runs once when the form opens. It reads the header and supplier into module state, builds
    ''' the combos and grid columns, and finds the line number. It then locks every field except the
    ''' product code, so nothing can be typed before a product, or the no-code case, has been
    ''' accepted.
    ''' </summary>
    Private Sub PCFF24_AddItem_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Check tooltip list
        xSetTooltips()

        ' Assign properties
        sUnit.NumberDetectRegionalOptions = False
        sUnit.NumberDigitGroupingSymbol = "~"
        sUnit.NumberDecimalSymbol = mDecSym
        sUnit.NumberDigitGroupingSymbol = mDecSep
        sUnit.NumberOfDecimalDigits = mDec
        ' PMC Values
        sCusto.NumberDetectRegionalOptions = False
        sCusto.NumberDigitGroupingSymbol = "~"
        sCusto.NumberDecimalSymbol = mDecSym
        sCusto.NumberDigitGroupingSymbol = mDecSep
        sCusto.NumberOfDecimalDigits = mDec

        ' Need Supplier Class and Vend Local
        xUse(fPCFENC, "SHARE")
        ' mPointer1 is used as a record number to go straight to this order's header. Its values
        ' are copied into module-level variables that the save step later writes into the item.
        sx_Go(mPointer1)
        mNumber = sx_GetString("E_NUMBER")
        mForCode = sx_GetString("E_SUPPLIER")
        mEncDt = xx_GetDateString("E_DATE")
        ' Read but not used further; the item's I_PRAZO is instead computed at save from the
        ' dates.
        Dim supplierPaymentTerm = sx_GetInteger("E_PRAZO")
        mPrevDt = xx_GetDateString("E_PREVISTA")
        Dim mUserX As String = sx_GetString("E_CONTROL")
        mVend = sx_GetString("E_VEND")
        Dim mAuthX As String = sx_GetString("E_AUTORIZA")
        mStatus = sx_GetString("E_STATUS")
        mMoeda = sx_GetString("E_MOEDA")
        mCambio = sx_GetDouble("E_CAMBIO")
        Dim mTaxaX As String = sx_GetString("E_TAXA")
        mRound = sx_GetInteger("E_ROUND")
        mEncNum = sx_GetString("E_ENCNUM")
        mLocalX = sx_GetString("E_LOCAL")
        sx_Close()
        xUse(fPCFFOR, "SHARE")
        ' Supplier lookup by code in the PCFFOR1 order, only for its class and credit limit.
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Seek(mForCode)
        ' sx_Eof() = 0 means the seek found the supplier.
        If sx_Eof() = 0 Then
            mCliClass = sx_GetString("C_CLASS")
            mPlafond = sx_GetDouble("C_PLAFOND")
        Else
            ' If the supplier is not found, the class falls back to two spaces and the limit to 0,
            ' so the code after this never sees values left over from an earlier order.
            mCliClass = Space(2)
            mPlafond = 0
        End If
        sx_Close()

        ' The header's due date is the default for this item; the user may change it once fields
        ' are unlocked, and save reads it back from sPrevista.
        sPrevista.Text = mPrevDt

        ' Add UNITS Combo
        sUn.AllHeaderCaptions = "Unidades"
        sUn.MaxVisible = 5
        ' Index 0 is blank, so the unit is optional, and the combo starts on it.
        Dim mTempC(4) As String
        mTempC(0) = "   "
        mTempC(1) = "Mts"
        mTempC(2) = "Km "
        mTempC(3) = "Lts"
        mTempC(4) = "Hr "
        For X As Integer = 0 To 4
            sUn.AddRow()
            sUn.ItemText(X, 0) = mTempC(X)
        Next
        sUn.EditText = mTempC(0)

        ' Add EMBALAGEM Combo
        sEmbala.AllHeaderCaptions = "Embalagem"
        sEmbala.MaxVisible = 4
        Dim mTempE(3) As String
        mTempE(0) = "   "
        mTempE(1) = "BOB"
        mTempE(2) = "PEC"
        mTempE(3) = "ROL"

        For X As Integer = 0 To 3
            sEmbala.AddRow()
            sEmbala.ItemText(X, 0) = mTempE(X)
        Next
        sEmbala.EditText = mTempC(0)

        ' Add TAXA de IVA Combo
        sTaxaIva.AllHeaderCaptions = "Taxas de IVA"
        sTaxaIva.MaxVisible = 4
        Dim mTempI(3) As String
        ' The VAT rate list depends on mUserCountry. For "POR" the top rate also depends on
        ' whether the order date falls in the range from mIva6Changed up to, but not including,
        ' mIva7Changed: inside it the fourth entry is 21, otherwise 23.
        If mUserCountry = "POR" Then
            If DateValue(mEncDt) >= mIva6Changed And _
               DateValue(mEncDt) < mIva7Changed Then
                mTempI(0) = 0
                mTempI(1) = 6
                mTempI(2) = 13
                mTempI(3) = 21
            Else
                mTempI(0) = 0
                mTempI(1) = 6
                mTempI(2) = 13
                mTempI(3) = 23
            End If
            ' The default rate for each country is one of the four list entries. For unknown
            ' countries all four are 0, so the default is 0.
            sTaxaIva.EditText = mTempI(3)

        ElseIf mUserCountry = "SPA" Then
            mTempI(0) = 0
            mTempI(1) = 7
            mTempI(2) = 16
            mTempI(3) = 20
            sTaxaIva.EditText = mTempI(2)
        ElseIf mUserCountry = "MAD" Then
            mTempI(0) = 0
            mTempI(1) = 5
            mTempI(2) = 13
            mTempI(3) = 0
            sTaxaIva.EditText = mTempI(2)
        Else
            mTempI(0) = 0
            mTempI(1) = 0
            mTempI(2) = 0
            mTempI(3) = 0
            sTaxaIva.EditText = mTempI(0)
        End If

        ' Rows are added after the default EditText is set. The list always has exactly four
        ' entries, even where some repeat, as with "MAD" or unknown countries.
        For i As Integer = 0 To 3
            sTaxaIva.AddRow()
            sTaxaIva.ItemText(i, 0) = mTempI(i)
        Next

        ' Three spaces marks that no numbered line was found; the check after the loop relies on
        ' this exact value.
        mLinha = Space(3)

        ' Scans every existing line of this order in PCFEIT5 order to find the highest line number
        ' already used.
        xUse(fPCFEIT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEIT5"))
        sx_Seek(mNumber)
        While sx_GetString("I_NUMBER") = mNumber And Not sx_Eof()
            ' Blank lines and line "999" are not counted. mLinha keeps the last qualifying value
            ' met in PCFEIT5 order (number + line), the highest.
            If Trim(sx_GetString("I_LINHA")) <> "" And sx_GetString("I_LINHA") <> "999" Then
                mLinha = sx_GetString("I_LINHA")
            End If
            sx_Skip(1)
        End While
        sx_Close()
        ' A first item gets "002". Otherwise 1002 is added and the leading digit dropped, so the
        ' next number is the last plus 2, zero-padded. For example, "005" gives 1007, which gives
        ' "007". "998" would give 2000, and so "000".
        If mLinha = Space(3) Then
            mLinha = "002"
        Else
            mLinha = Mid(CStr(CInt(mLinha) + 1002), 2, 3)
        End If

        sLinha.Text = mLinha

        Dim column As DataColumn

        ' The column names here are the keys that the grid layout code and the double-click
        ' handler look up by string. MaxLength caps the product code at 16 and the name at 35
        ' characters.
        column = New DataColumn("Produto", GetType(System.String))
        column.MaxLength = 16
        DT1.Columns.Add(column)

        column = New DataColumn("Nome", GetType(System.String))
        column.MaxLength = 35
        DT1.Columns.Add(column)

        column = New DataColumn("Stock", GetType(System.Double))
        DT1.Columns.Add(column)

        column = New DataColumn("Preço1", GetType(System.Double))
        DT1.Columns.Add(column)

        column = New DataColumn("Preço2", GetType(System.Double))
        DT1.Columns.Add(column)

        column = New DataColumn("Preço3", GetType(System.Double))
        DT1.Columns.Add(column)

        column = New DataColumn("Preço4", GetType(System.Double))
        DT1.Columns.Add(column)

        column = New DataColumn("Preço5", GetType(System.Double))
        DT1.Columns.Add(column)

        column = New DataColumn("Preço6", GetType(System.Double))
        DT1.Columns.Add(column)

        ' Record number of the product in PCFPRO, kept hidden so a double-click can go straight to
        ' it without a second search.
        column = New DataColumn("Recno", GetType(System.Int32))
        DT1.Columns.Add(column)


        Grid1.DisplayLayout.Bands(0).Columns("Produto").Width = 75
        Grid1.DisplayLayout.Bands(0).Columns("Nome").Width = 235
        Grid1.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Grid1.DisplayLayout.Bands(0).Columns("Preço1").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Preço2").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Preço3").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Preço4").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Preço5").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Preço6").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Recno").Hidden = True
       
        ' Price columns show 5 decimals when mDec is 5, and 2 decimals for any other value.
        If mDec = 5 Then
            ' 5 decimais para os preços
            Grid1.DisplayLayout.Bands(0).Columns("Preço1").Format = "##,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Preço2").Format = "##,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Preço3").Format = "##,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Preço4").Format = "##,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Preço5").Format = "##,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Preço6").Format = "##,##0.00000"
        Else
            ' 2 decimais para os preços
            Grid1.DisplayLayout.Bands(0).Columns("Preço1").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Preço2").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Preço3").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Preço4").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Preço5").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Preço6").Format = "###,##0.00"
        End If

        ' Prepare for Product Selection
        mProdButton = "off"

        Me.Focus()
        sProduct.Focus()

        ' Every field after the product is locked until a product is accepted. Only xUnProtect,
        ' reached through a valid code, the no-code Enter/Tab case or a grid double-click, unlocks
        ' them.
        sDesc1.Enabled = False
        sDesc2.Enabled = False
        sDesc3.Enabled = False
        sDesc4.Enabled = False
        sQuant.Enabled = False
        sUn.Enabled = False
        sEmbala.Enabled = False
        sUnit.Enabled = False
        sCusto.Enabled = False
        sDesct1.Enabled = False
        sDesct2.Enabled = False
        sDesct3.Enabled = False
        sDesct4.Enabled = False
        sTaxaIva.Enabled = False
        sPrevista.Enabled = False
        sNotes.Enabled = False
        sLinha.Enabled = False

        ' Discounts start at zero. After a product is chosen, the fields are loaded from mDesct1
        ' to mDesct4, as they stand after xDescon.
        mDesct1 = 0
        mDesct2 = 0
        mDesct3 = 0
        mDesct4 = 0

        ' Check for special customer
        If Trim(mContrib) = "502884347" Then
            ' For this one hard-coded mContrib value, the K flag starts checked. Save then writes
            ' "K" into I_KM and adds the packaging and price-change checks.
            sKm.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Clears the search filter and closes without writing anything.
    ''' </summary>
    Private Sub cmdReturn_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Return without searching
        mFilter = ""
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Fills DT1 with every product whose search key starts with the text in sProduct, using the
    ''' index chosen by mFilter. It then binds the table to Grid1 and selects the first row. It is
    ''' reached only through xOpenProds, which has already checked that the seek lands on a record.
    ''' </summary>
    Public Function xShowProducts()
        '**********************************************************************
        ' xShowProducts (only called when searching by Código, Nome ou Generico)
        '**********************************************************************

        ' Show products list in grid
        DT1.Clear()

        xUse(fPCFPRO, "SHARE")
        ' mFilter picks the key: "Fam" is the product code (PCFPRO1), "Gen" is the generic
        ' reference (PCFPRO4) and "Nom" is the name (PCFPRO2). The same choice must be made again
        ' below for the prefix comparison.
        Select Case mFilter
            Case "Fam"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select
        sx_Seek(Trim(sProduct.Text))
        ' Only the first mTempLen characters of each key are compared. Typing "AB" (length 2)
        ' matches a product "AB1234" because Mid of it gives "AB".
        Dim mTempLen = Len(Trim(sProduct.Text))
        Dim mTempCode
        Dim ROW As DataRow
        Select Case mFilter
            Case "Fam"
                mTempCode = Mid(sx_GetString("P_PRODUCT"), 1, mTempLen)
            Case "Gen"
                mTempCode = Mid(sx_GetString("P_REF_GEN"), 1, mTempLen)
            Case "Nom"
                mTempCode = Mid(sx_GetString("P_NAME"), 1, mTempLen)
        End Select
        ' Reading stops at the first record whose prefix differs, or at end of file. This relies
        ' on the chosen index keeping all matching keys together, starting where the seek lands.
        While mTempCode = Trim(sProduct.Text) And Not sx_Eof
            ROW = DT1.NewRow
            Dim mProductCode = sx_GetString("P_PRODUCT")
            Dim mName = sx_GetString("P_NAME")
            Dim mPrice = sx_GetDouble("P_VEN1E")
            ROW("Produto") = sx_GetString("P_PRODUCT")
            ROW("Nome") = sx_GetString("P_NAME")
            ' Stock shown is the initial stock plus the quantity field added together.
            ROW("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            ROW("Preço1") = sx_GetDouble("P_VEN1E")
            ROW("Preço2") = sx_GetDouble("P_VEN2E")
            ROW("Preço3") = sx_GetDouble("P_VEN3E")
            ROW("Preço4") = sx_GetDouble("P_VEN4E")
            ROW("Preço5") = sx_GetDouble("P_VEN5E")
            ROW("Preço6") = sx_GetDouble("P_VEN6E")
            ROW("Recno") = sx_RecNo()
            DT1.Rows.Add(ROW)
            sx_Skip(1)
            ' The prefix is re-read only while not at end of file; at end the loop condition stops
            ' it anyway.
            If Not sx_Eof() Then
                Select Case mFilter
                    Case "Fam"
                        mTempCode = Mid(sx_GetString("P_PRODUCT"), 1, mTempLen)
                    Case "Gen"
                        mTempCode = Mid(sx_GetString("P_REF_GEN"), 1, mTempLen)
                    Case "Nom"
                        mTempCode = Mid(sx_GetString("P_NAME"), 1, mTempLen)
                End Select
            End If
        End While
        sx_Close()

        ' Establish datasource
        Grid1.DataSource = DT1

        ' Set grid colors
        Grid1.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue

        ' Ativate Grid1
        Grid1.Focus()

        ' Only the first row is made active and selected, so a double-click right away acts on it.
        If Grid1.Rows.Count > 0 Then
            Grid1.ActiveRow = Grid1.Rows(0)
            Grid1.Rows(0).Selected = True   ' conflicts with Active so choose ONE only
        End If

        Return Nothing
    End Function

    ''' <summary>
    ''' Leaves without adding an item. It still calls xCalcEncFor for the order and resets
    ''' mAlreadyAsked, so a below-cost authorisation from this form does not carry over.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        xCalcEncFor(mNumber)
        mAlreadyAsked = False
        mFilter = ""
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Saves the item. It recalculates first and then runs the checks in order: packaging for the
    ''' special mContrib, zero-price confirmations, below-cost password and changed-price
    ''' confirmation. Every early exit turns btnSave back on. Only when all checks pass does it
    ''' append the record and update the order totals.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim Prevista As Date

        ' Disabled during the save so a second click cannot append a duplicate line. Each exit
        ' path must turn it back on.
        btnSave.Enabled = False

        ' Need to calculate Liq again with IVA options
        xCalcItem( _
                   CDbl(sQuant.Text), CDbl(sUnit.Text), CDbl(sDesct1.Text), CDbl(sDesct2.Text), CDbl(sDesct3.Text), CDbl(sDesct4.Text), _
                   mIvaTp, CDbl(sTaxaIva.EditText), mMoeda, mCambio)
        ' xCalcItem works through shared module values, mLiq and mUnitAfterDiscount, which the
        ' previews and the below-cost check read just after it.
        Dim mValComIvaX = mValComIva

        ' Final Preview of liquid value
        sComDesc.Text = Format(mLiq, "###,##0.00")

        ' Preview Liq without Desct1
        sSemDesc.Text = Format(CDbl(sQuant.Text) * CDbl(sUnit.Text), "###,##0.00")
        ' The discount shown is the gross (quantity × unit price) minus the net value. For
        ' example, 10 × 5.00 = 50.00 gross and 45.00 net gives 5.00.
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")

        ' Preview Unit adjusted by discounts
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
        End If
        ' Set Prevista
        Prevista = sPrevista.Text
        ' ToOADate counts days, so this is the number of days from order date to due date. For
        ' example, order on the 1st and due on the 31st gives 30. It uses the order date read at
        ' load and the due date in sPrevista.
        Dim mPrazo = Prevista.ToOADate() - mEncDt.ToOADate()
        ' Set after xCalcItem has already run, so it only affects the value written to I_IVA_TP.
        mIvaTp = "+"
        Dim mKm As Object
        If sKm.Checked = True Then
            mKm = "K"
        Else
            mKm = Space(1)
        End If

        ' General Security check
        mErrosTexto = ""
        Dim mErrosTexto1 As Object
        ' The packaging check applies only to this hard-coded mContrib value. Blank, BOB, PEC and
        ' ROL are the allowed values.
        If mContrib = "502884347" Then
            ' Special customer checks
            Dim mEmbalaX = sEmbala.EditText
            If Trim(mEmbalaX) <> "" And _
               mEmbalaX <> "BOB" And _
               mEmbalaX <> "PEC" And _
               mEmbalaX <> "ROL" Then
                mErrosTexto = mErrosTexto1 & vbCrLf & "Embalagem tem de ser BOB, PEC, ROL ou espaço"
            End If
        End If
        If mErrosTexto <> "" Then
            MsgBox(mErrosTexto, MsgBoxStyle.Critical)
            mErrosTexto = ""
            btnSave.Enabled = True
            Exit Sub
        End If

        ' Situation 1

        If Trim(sProduct.Text) = "" And _
            sUnit.Text = 0 Then
            ' With no product code and a zero price, the user must answer Yes to go on. With a
            ' code, only a zero price asks.
            If MsgBox("Sem código de produto e preço zero?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                btnSave.Enabled = True
                Exit Sub
            End If
        Else
            ' Situation 2
            If sUnit.Text = 0 Then
                If MsgBox("Preço unitário igual a zero ?!", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                    btnSave.Enabled = True
                    Exit Sub
                End If
            End If
        End If

        ' Situation 3 - no selling price below cost price without authorisation

        If mUnitAfterDiscount < mPmc Then

            ' Check authorisation password
            mAutorizado = False
            ' mMsg, mVal1 and mVal2 are shared values for the password form to show. The form is
            ' shown modally and reports its result through mAutorizado.
            mMsg = "Preço de Venda inferior ao Preço de Custo"
            mVal1 = mPmc : mVal2 = mUnitAfterDiscount
            Dim FormX As New PCFSYS_Pede_Password
            FormX.ShowDialog()
            ' On success mAlreadyAsked is set; cancelling the form resets it.
            If mAutorizado = True Then
                mAlreadyAsked = True
            Else
                btnSave.Enabled = True
                Exit Sub
            End If

        End If

        ' Check for special customer exception
        If Trim(mContrib) = "502884347" Then
            ' The price typed in sUnit is compared with the price loaded when the product was
            ' chosen.
            If CDbl(sUnit.Text) <> xOriginalUnit Then
                If MsgBox("Preço de Venda foi alterado! Confirma o novo Preço?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                    btnSave.Enabled = True
                    Exit Sub
                End If
            End If
        End If

        ' BEGIN update of this item in file PCFEIT in N-U-M-B-E-R order
        xUse(fPCFEIT, "RW")
        ' A blank record is appended and locked by its record number. All fields are then written,
        ' unlocked, committed and closed in that order, so the new line is complete before
        ' xCalcEncFor reads the file.
        sx_AppendBlank()
        sx_Rlock(sx_RecNo)
        sx_PutString("I_NUMBER", mNumber)
        sx_PutString("I_SUPPLIER", mForCode)
        sx_PutString("I_PRODUCT", sProduct.Text)
        sx_PutString("I_DESC_1", sDesc1.Text)
        sx_PutString("I_DESC_2", sDesc2.Text)
        sx_PutString("I_DESC_3", sDesc3.Text)
        sx_PutString("I_DESC_4", sDesc4.Text)
        sx_PutDouble("I_QUANT", CDbl(sQuant.Text))
        sx_PutString("I_UN", sUn.EditText)
        sx_PutString("I_KM", mKm)
        sx_PutString("I_EMBALA", sEmbala.EditText)
        sx_PutDouble("I_UNIT", CDbl(sUnit.Text))
        sx_PutDouble("I_DESCT", CDbl(sDesct1.Text))
        sx_PutDouble("I_DESCT2", CDbl(sDesct2.Text))
        sx_PutDouble("I_DESCT3", CDbl(sDesct3.Text))
        sx_PutDouble("I_DESCT4", CDbl(sDesct4.Text))
        sx_PutDouble("I_IVA", CDbl(sTaxaIva.EditText))
        sx_PutString("I_IVA_TP", mIvaTp)
        sx_PutDateString("I_DATE", mEncDt)
        ' mPrazo is the day difference worked out above; it is stored as an integer.
        sx_PutInteger("I_PRAZO", mPrazo)
        sx_PutDateString("I_PREVISTA", Prevista)
        sx_PutDouble("I_CUSTO", CDbl(sCusto.Text))
        sx_PutString("I_REMARKS", sNotes.Text)
        ' A new line starts with nothing delivered and status A.
        sx_PutDouble("I_ENTREGUE", 0)
        sx_PutString("I_VEND", mVend)
        sx_PutString("I_MOEDA", mMoeda)
        sx_PutDouble("I_CAMBIO", mCambio)
        sx_PutString("I_TAXA", "C")
        ' Rounding is stored from the current mDec setting, not from the header's E_ROUND.
        sx_PutInteger("I_ROUND", Val(mDec))
        sx_PutString("I_ENCNUM", mEncNum)
        sx_PutString("I_FLAG", "C")
        sx_PutString("I_STATUS", "A") ' A default status of A for Aberta
        ' The line number worked out at load is used as is. Opening this form again for the same
        ' order scans again and gets the next free number.
        sx_PutString("I_LINHA", mLinha)
        sx_PutString("I_LOCAL", mLocalX)
        sx_Unlock(sx_RecNo)
        sx_Commit()
        sx_Close()

        ' Called with the order number after the record is committed, so the new line is included.
        xCalcEncFor(mNumber)

        mFilter = ""
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Form-level keys: Escape closes without saving, Enter and Down move to the next control, and
    ''' Up moves to the previous one, by sending Tab or Shift+Tab.
    ''' </summary>
    Private Sub PCFL24_KeyDown(ByVal sender As Object, _
                               ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' BOTÕES

        ' ESC = original value and exit
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
            Exit Sub
        End If

        ' ENTER or DOWN = VK_Tab
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
            Exit Sub
        End If

        ' UP = VK_Shift_Tab
        If e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Recalculates and refreshes the previews without saving, using the same steps as the start of
    ''' btnSave_Click.
    ''' </summary>
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        Dim OOO As Object

        ' Final Preview of liquid value
        xCalcItem( _
                   CDbl(sQuant.Text), CDbl(sUnit.Text), CDbl(sDesct1.Text), CDbl(sDesct2.Text), CDbl(sDesct3.Text), CDbl(sDesct4.Text), _
                   mIvaTp, CDbl(sTaxaIva.EditText), mMoeda, mCambio)
        sComDesc.Text = Format(mLiq, "###,##0.00")

        ' Preview Liq without Desct1
        sSemDesc.Text = Format(CDbl(sQuant.Text) * CDbl(sUnit.Text), "###,##0.00")
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")

        ' Preview Unit adjusted by discounts
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
        End If

        ' Must run after sUnitCom is filled, because it reads the discounted unit price from that
        ' text box.
        xCalcDescontos()
        OOO = xCalcEncFor(mNumber)

    End Sub

    ''' <summary>
    ''' Searches by product-code prefix. btnGen and btnNom do the same by generic reference and by
    ''' name.
    ''' </summary>
    Private Sub btnFam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFam.Click
        mFilter = "Fam"
        xOpenProds(mFilter)
    End Sub

    Private Sub btnGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGen.Click
        mFilter = "Gen"
        xOpenProds(mFilter)
    End Sub

    Private Sub btnNom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNom.Click
        mFilter = "Nom"
        xOpenProds(mFilter)
    End Sub

    ''' <summary>
    ''' Checks that the search text is not blank and that a seek on the chosen index lands on a
    ''' record. Only then does it build the list through xShowProducts, which relies on the same
    ''' mFilter value.
    ''' </summary>
    Public Function xOpenProds(ByVal mTypeSearch) As Object
        If Trim(sProduct.Text) = "" Then
            MsgBox("Necessário um código", MsgBoxStyle.Exclamation)
            sProduct.Focus()
            Return Nothing
        End If
        xUse(fPCFPRO, "SHARE")
        Select Case mTypeSearch
            Case "Fam"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select
        sx_Seek(Trim(sProduct.Text))
        ' No match shows a message and leaves the grid as it was.
        If sx_Eof() = True Then
            sx_Close()
            MsgBox("Não existem produtos para essa selecção", MsgBoxStyle.Exclamation)
            Return Nothing
        End If
        sx_Close()
        xShowProducts()
    End Function

    ''' <summary>
    ''' Key handling for the product code field: F2 pastes, F10, F11 and F12 start prefix searches,
    ''' and Enter or Tab validates the typed code and loads the product.
    ''' </summary>
    Private Sub sProduct_KeyDownEvent(ByVal sender As System.Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sProduct.KeyDownEvent

        ' PASTE check
        If e.keyCode = VK_F2 Then
            ' F2 replaces the field with the clipboard text only if the clipboard holds text, then
            ' tabs on. Tabbing on fires this handler again with Tab, which validates the pasted
            ' code.
            If Windows.Forms.Clipboard.GetDataObject.GetDataPresent(System.Windows.Forms.DataFormats.Text) Then
                sProduct.Text = ""
                sProduct.Paste()
                SendKeys.Send(vbTab)
                Exit Sub
            End If
        End If

        ' Keystrokes: Check for F3 presssed = Search for Product Code
        If e.keyCode = VK_F3 Then
            MsgBox("F3 detected ...")
            Exit Sub
        End If

        ' Check for F10 presssed = Search for Product Family = Code expression
        If e.keyCode = VK_F10 Then
            If Trim(sProduct.Text) = "" Then
                MsgBox("Entre parte do Código de Produto")
                Exit Sub
            End If
            ' F10, F11 and F12 set mFilter before calling xOpenProds, because xShowProducts reads
            ' the shared mFilter, not the argument.
            mFilter = "Fam"
            xOpenProds(mFilter)
            Exit Sub
        End If

        ' Check for F11 presssed = Search for Product Begining of NAME
        If e.keyCode = VK_F11 Then
            If Trim(sProduct.Text) = "" Then
                MsgBox("Entre parte do Nome")
                Exit Sub
            End If
            mFilter = "Nom"
            xOpenProds(mFilter)
            Exit Sub
        End If

        ' Check for F12 presssed = Search for Product Generic Code
        If e.keyCode = VK_F12 Then
            If Trim(sProduct.Text) = "" Then
                MsgBox("Entre o Código Genérico")
                Exit Sub
            End If
            mFilter = "Gen"
            xOpenProds(mFilter)
            Exit Sub
        End If

        ' Key validation code
        If e.keyCode = VK_RETURN Or _
           e.keyCode = VK_TAB Then

            ' Check for exception NO PRODUCT code

            If Trim(sProduct.Text) = "" Then
                ' A blank code is allowed: it unlocks the fields and moves to the description for
                ' an item with no product code.
                MsgBox("Item sem código de produto")
                xUnProtect()
                sDesc1.Focus()
                Exit Sub
            End If
            xUse(fPCFPRO, "SHARE")
            ' Check for product code length - produto tem de ter X caracteres

            If Len(Trim(sProduct.Text)) <> mProdlen Then
                ' The code must be exactly mProdlen characters after trimming; both shorter and
                ' longer codes are rejected before any seek.
                sx_Close()
                MsgBox("Código de Produto tem de ter " & mProdlen & " caracteres", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            sx_SetOrder(sx_TagArea("PCFPRO1"))
            sx_Seek(Trim(sProduct.Text))
            If sx_Eof() = False Then

                ' Possible STATUS = X check --- discontinued product
                If sx_GetString("P_STATUS") = "X" Then
                    ' Products with status X are refused, and the form stays with the product
                    ' field open.
                    sx_Close()
                    MsgBox("Produto na situação X - Não pode ser usado")
                    Exit Sub
                End If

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
                sx_Close()

                ' Show price level options

                P1.Text = mUnit
                P2.Text = mUnit2
                P3.Text = mUnit3
                P4.Text = mUnit4
                P5.Text = mUnit5
                P6.Text = mUnit6

                ' Called with "F", the supplier and the product before the discount fields are
                ' filled from mDesct1 to mDesct4.
                xDescon("F", mForCode, mProduct)

                sProduct.Text = mProduct
                sDesc1.Text = mName
                sUnit.Text = mUnit
                sDesct1.Text = mDesct1
                sDesct2.Text = mDesct2
                sDesct3.Text = mDesct3
                sDesct4.Text = mDesct4
                sCusto.Text = mPmc
                sTaxaIva.EditText = mTaxaIva

                ' Plain quantity × price1. sQuant must already hold a number, because CDbl raises
                ' an error on text that is not numeric.
                mLiq = CDbl(sQuant.Text) * mUnit

                ' Preview Unit adjusted by discounts
                If mDec = 5 Then
                    ' Shows mUnitAfterDiscount as the last xCalcItem call left it; this key path
                    ' does not call xCalcItem.
                    sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
                Else
                    sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
                End If

                ' Check for special customer
                If mContrib = "502884347" Then
                    sKm.Checked = True
                End If

                ' The loaded price is kept so save can tell whether the user changed it.
                xOriginalUnit = mUnit

                ' WARNING MESSAGE if produced
                If Trim(mWarn) <> "" Then
                    MsgBox(mWarn)
                End If

                ' Locks the product field and unlocks the rest, so the product cannot be changed
                ' after it is accepted.
                xUnProtect()
                sQuant.Focus()

            Else
                sx_Close()
                MsgBox("Produto não existe")
                sProduct.Focus()
                Exit Sub
            End If

        End If

    End Sub

    ''' <summary>
    ''' Picks the active grid row. It goes to its PCFPRO record by the hidden Recno, then loads the
    ''' product the same way as Enter does in sProduct. Unlike that path, it also runs xCalcItem and
    ''' xCalcDescontos, so the previews match the new product.
    ''' </summary>
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        Dim mRecNo As String
        If Grid1.ActiveRow Is Nothing Then Exit Sub
        Dim mTempReg = Grid1.ActiveRow.Index
        sProduct.Text = Grid1.Rows.Item(mTempReg).Cells.Item("Produto").Text
        ' The record number is read as grid text and passed to sx_Go, so the row must come from
        ' the current DT1 fill.
        mRecNo = Grid1.Rows.Item(mTempReg).Cells.Item("Recno").Text

        ' COVA for direct access
        xUse(fPCFPRO, "SHARE")
        sx_Go(mRecNo)

        ' Possible STATUS = X check --- discontinued product
        If sx_GetString("P_STATUS") = "X" Then
            sx_Close()
            MsgBox("Produto na situação X - Não pode ser usado")
            Exit Sub
        End If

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
        sx_Close()

        ' Show price level options
        P1.Text = mUnit
        P2.Text = mUnit2
        P3.Text = mUnit3
        P4.Text = mUnit4
        P5.Text = mUnit5
        P6.Text = mUnit6

        xDescon("F", mForCode, mProduct)

        sProduct.Text = mProduct
        sDesc1.Text = mName
        sUnit.Text = mUnit
        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4
        sCusto.Text = mPmc
        sTaxaIva.EditText = mTaxaIva

        ' sQuant must hold a number here: this line and the xCalcItem call below convert it with
        ' CDbl.
        mLiq = CDbl(sQuant.Text) * mUnit

        ' Check for special customer
        If mContrib = "502884347" Then
            sKm.Checked = True
        End If

        ' Update Table Data
        xCalcItem( _
                   CDbl(sQuant.Text), CDbl(sUnit.Text), CDbl(sDesct1.Text), CDbl(sDesct2.Text), CDbl(sDesct3.Text), CDbl(sDesct4.Text), _
                   mIvaTp, CDbl(sTaxaIva.EditText), mMoeda, mCambio)
        Dim mValComIvaX = mValComIva

        ' Final Preview of liquid value
        sComDesc.Text = Format(mLiq, "###,##0.00")

        ' Preview Liq without Desct1
        sSemDesc.Text = Format(CDbl(sQuant.Text) * CDbl(sUnit.Text), "###,##0.00")
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")

        ' Preview Unit adjusted by discounts
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
        End If
        ' Runs after sUnitCom is updated, because the percentages are based on that displayed
        ' value.
        xCalcDescontos()

        xOriginalUnit = mUnit

        If Trim(mWarn) <> "" Then
            MsgBox(mWarn)
        End If

        ' MOVING to next easy element Qty field
        xUnProtect()
        sQuant.Focus()

    End Sub

    ''' <summary>
    ''' Unlocks every item field and locks the product code, so the product cannot be changed once
    ''' it is accepted; Load sets the opposite state.
    ''' </summary>
    Public Function xUnProtect()

        sProduct.Enabled = False
        sDesc1.Enabled = True
        sDesc2.Enabled = True
        sDesc3.Enabled = True
        sDesc4.Enabled = True
        sQuant.Enabled = True
        sUn.Enabled = True
        sEmbala.Enabled = True
        sUnit.Enabled = True
        sCusto.Enabled = True
        sDesct1.Enabled = True
        sDesct2.Enabled = True
        sDesct3.Enabled = True
        sDesct4.Enabled = True
        sTaxaIva.Enabled = True
        sPrevista.Enabled = True
        sNotes.Enabled = True
        sLinha.Enabled = True

        Return Nothing

    End Function

    ''' <summary>
    ''' Builds the Portuguese help text and attaches it to the controls through ToolTip1; it is
    ''' called once from Load.
    ''' </summary>
    Public Function xSetTooltips()

        ' mensagens do ToolTip
        Dim mTip0 = "Entre o código de produto ou deixe em branco" & vbCrLf & _
                "para um produto sem código. No futuro este campo irá" & vbCrLf & _
                "aceitar um código de barras ou uma referência" & vbCrLf & _
                "de fornecedor"

        Dim mTip1 = "Entre a parte inicial de um código de produto" & vbCrLf & _
                "e depois use este botão para visuslizar uma" & vbCrLf & _
                "lista de produtos para essa família"

        Dim mTip2 = "Entre a parte inicial do nome de um produto" & vbCrLf & _
                "e depois use este botão para visuslizar uma" & vbCrLf & _
                "lista de produtos que começam com esse" & vbCrLf & _
                "conjunto de caracteres"

        Dim mTip3 = "Entre a referência genérica de um produto" & vbCrLf & _
                "e depois use este botão para visuslizar uma" & vbCrLf & _
                "lista de produtos dessa Referência Genérica"

        Dim mTip4 = "O nome do produto"
        Dim mTip5 = "Continuação do nome ou o código da bobine" & vbCrLf & _
                    "de onde se pretende fazer o corte (no" & vbCrLf & _
                    "caso de um produto tipo cabo)"
        Dim mTip5_1 = "Mais informação sobre o produto ou o local onde se encontra" & vbCrLf & _
                    "localizada a bobine de onde se pretende fazer o corte (no" & vbCrLf & _
                    "caso de um produto tipo cabo)"
        Dim mTip6 = "Mais informação sobre o produto"
        Dim mTip7 = "Quantidade. Tem de ser maior ou igual a zero"
        Dim mTip8 = "O preço por unidade, sem descontos"
        Dim mTip9 = "% de desconto 1"
        Dim mTip10 = "% de desconto 2"
        Dim mTip11 = "% de desconto 3"
        Dim mTip12 = "% de desconto 4"
        Dim mTip13 = "Taxa de IVA a adicionar ao preço do produto"
        Dim mTip15 = "Data prevista para entrega deste produto"
        Dim mTip16 = "Campo opcional. Pode indicar Metros, Litros, Horas, etc."
        Dim mTip17 = "Preço unitário de custo (se for conhecido)"
        Dim mTip18 = "Anotações sobre este item da encomenda"
        Dim mTip21 = "Valida, Recalcula e faz Save deste item"
        Dim mTip21_1 = "Use este botão para recalcular o item sem fazer Save"
        Dim mTip22 = "Abandona sem guardar"
        Dim mTip23 = "Faça duplo clique no selector de Produtos (coluna à" & vbCrLf & _
                    "esquerda dos códigos de produto), para seleccionar" & vbCrLf & _
                    "um dos produtos da lista. Faça duplo clique num" & vbCrLf & _
                    "dos titulos para ordenar noutra sequência"

        ' Assign ToolTips
        ToolTip1.SetToolTip(sProduct, mTip0)
        ToolTip1.SetToolTip(btnFam, mTip1)
        ToolTip1.SetToolTip(btnNom, mTip2)
        ToolTip1.SetToolTip(btnGen, mTip3)
        ToolTip1.SetToolTip(sDesc1, mTip4)
        ToolTip1.SetToolTip(sDesc2, mTip5)
        ToolTip1.SetToolTip(sDesc3, mTip5_1)
        ToolTip1.SetToolTip(sDesc4, mTip6)
        ToolTip1.SetToolTip(sQuant, mTip7)
        ToolTip1.SetToolTip(sUnit, mTip8)
        ToolTip1.SetToolTip(sDesct1, mTip9)
        ToolTip1.SetToolTip(sDesct2, mTip10)
        ToolTip1.SetToolTip(sDesct3, mTip11)
        ToolTip1.SetToolTip(sDesct4, mTip12)
        ToolTip1.SetToolTip(sTaxaIva, mTip13)
        ToolTip1.SetToolTip(sPrevista, mTip15)
        ToolTip1.SetToolTip(sUn, mTip16)
        ToolTip1.SetToolTip(sCusto, mTip17)
        ToolTip1.SetToolTip(sNotes, mTip18)
        ToolTip1.SetToolTip(btnSave, mTip21)
        ToolTip1.SetToolTip(btnCalc, mTip21_1)
        ToolTip1.SetToolTip(btnCancel, mTip22)
        ToolTip1.SetToolTip(Grid1, mTip23)

        Return Nothing
    End Function

    ''' <summary>
    ''' Fires when Grid1 gets its data source and sets the widths again for the first five columns.
    ''' </summary>
    Private Sub Grid1_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid1.InitializeLayout

        ' Force column seize
        Grid1.DisplayLayout.Bands(0).Columns("Produto").Width = 75
        Grid1.DisplayLayout.Bands(0).Columns("Nome").Width = 235
        Grid1.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Grid1.DisplayLayout.Bands(0).Columns("Preço1").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Preço2").Width = 70


    End Sub

    ''' <summary>
    ''' Closing by any route clears the search filter.
    ''' </summary>
    Private Sub PCFL24_Closing(ByVal sender As Object, _
                               ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing


        mFilter = ""
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Any change to discount 1 resets discounts 2 to 4 to zero. Cascaded discounts must therefore
    ''' be entered starting from the first.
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
    ''' Each time the form becomes active, focus returns to the product code field.
    ''' </summary>
    Private Sub PCFF24_AddItem_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.sProduct.SetFocus()
    End Sub

    ''' <summary>
    ''' For each price level Pn above zero, the tooltip shows how far the discounted unit price in
    ''' sUnitCom is below it, as a percentage rounded to 2 places. For example, P1 = 10.00 and
    ''' sUnitCom = 8.00 gives 100 − 80 = "20%". A level of zero or less shows "0.0", with no percent
    ''' sign.
    ''' </summary>
    Public Function xCalcDescontos()

        ' Levels of discount
        '   Price
        '       %
        Dim mP1X = IIf(CDbl(P1.Text) > 0, Round(100 - CDbl(sUnitCom.Text) * 100 / CDbl(P1.Text), 2) & "%", "0.0")
        Dim mP2X = IIf(CDbl(P2.Text) > 0, Round(100 - CDbl(sUnitCom.Text) * 100 / CDbl(P2.Text), 2) & "%", "0.0")
        Dim mP3X = IIf(CDbl(P3.Text) > 0, Round(100 - CDbl(sUnitCom.Text) * 100 / CDbl(P3.Text), 2) & "%", "0.0")
        Dim mP4X = IIf(CDbl(P4.Text) > 0, Round(100 - CDbl(sUnitCom.Text) * 100 / CDbl(P4.Text), 2) & "%", "0.0")
        Dim mP5X = IIf(CDbl(P5.Text) > 0, Round(100 - CDbl(sUnitCom.Text) * 100 / CDbl(P5.Text), 2) & "%", "0.0")
        Dim mP6X = IIf(CDbl(P6.Text) > 0, Round(100 - CDbl(sUnitCom.Text) * 100 / CDbl(P6.Text), 2) & "%", "0.0")
        '   Assign tooltips 
        ToolTip1.SetToolTip(P1, mP1X)
        ' The tooltips are replaced on every call, so they track the latest sUnitCom value.
        ToolTip1.SetToolTip(P2, mP2X)
        ToolTip1.SetToolTip(P3, mP3X)
        ToolTip1.SetToolTip(P4, mP4X)
        ToolTip1.SetToolTip(P5, mP5X)
        ToolTip1.SetToolTip(P6, mP6X)


        Return Nothing
    End Function
End Class
