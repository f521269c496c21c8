' Loads the add-item form for an existing quote and lists matching products for it to pick from.
' The Load handler reads the quote header and the client's class, then fills the unit, packaging,
' reel and VAT-rate pickers. It defines the product and stock tables, starts most inputs disabled,
' and proposes the next free line number from the quote's existing items. xShowProducts depends on
' mFilter to pick an index, and it fills DT1 from every product whose key begins with the typed
' text. Both close handlers clear mFilter before disposing the form.
Imports Apollo.ApolloAPI

Partial Public Class PCFK24_AddItem
    Inherits System.Windows.Forms.Form

    Private Sub PCFK24_AddItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        NicePanel5.Visible = False
        btnCustoBobs.Visible = False

        Call xSetTooltips()

        'get additional details from orcamento
        XUSE(fPCFORC, "SHARE")
        ' Moves to the quote record at mPointer1 and copies its header fields into form-level
        ' variables; later steps use mNumber, mCliCode and mOrcDt.
        sx_Go(mPointer1)
        mNumber = sx_GetString("K_ORCAM")
        mCliCode = sx_GetString("K_CLIENT")
        mOrcDt = xx_GetDateString("K_ORC_DT")
        sx_GetInteger("K_VALID")
        mPrazoEnt = sx_GetDouble("K_PRAZOENT")
        mVend = sx_GetString("K_VEND")
        mStatus = sx_GetString("K_STATUS")
        mMoeda = sx_GetString("K_MOEDA")
        mCambio = sx_GetDouble("K_CAMBIO")
        sx_GetString("K_TAXA")
        mRound = sx_GetInteger("K_ROUND")
        sx_Close()

        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mCliCode)
        ' A client that is not found gets a class of two spaces rather than an empty string,
        ' keeping the fixed width.
        If sx_Eof() = 0 Then mCliClass = sx_GetString("C_CLASS") Else mCliClass = Space(2)
        sx_Close()

        'Carregar unidades
        sUn.AllHeaderCaptions = "Unidades"
        sUn.MaxVisible = 5
        ' The unit picker gets five rows, and the first is blank so that no unit is the default.
        Dim aaa(4) As String
        aaa(0) = "   "
        aaa(1) = "Mts"
        aaa(2) = "Km "
        aaa(3) = "Lts"
        aaa(4) = "Hr "
        For x As Integer = 0 To 4
            sUn.AddRow()
            sUn.set_ItemText(x, 0, aaa(x))
        Next
        sUn.EditText = aaa(0)

        'carregar embalagem
        sEmbala.Items.Clear()
        Dim bbb(3) As String
        bbb(0) = "   "
        bbb(1) = "BOB"
        bbb(2) = "PEC"
        bbb(3) = "ROL"
        For x As Integer = 0 To 3
            sEmbala.Items.Add(bbb(x))
        Next
        sEmbala.Value = aaa(0)

        'Carregar Bobine
        sBobine.Items.Clear()
        Dim ccc(10) As String
        ccc(0) = "   "
        ccc(1) = "B16"
        ccc(2) = "B14"
        ccc(3) = "B13"
        ccc(4) = "B12"
        ccc(5) = "B10"
        ccc(6) = "B08"
        ccc(7) = "B06"
        For x As Integer = 0 To 7
            sBobine.Items.Add(ccc(x))
        Next
        sBobine.Value = ccc(0)


        'Carregar Taxas de IVA
        sTaxaIva.AllHeaderCaptions = "Taxas de IVA"
        sTaxaIva.MaxVisible = 4
        Dim zzz(3) As String
        ' The offered VAT rates depend on mUserCountry. For "POR", a quote dated from mIva6Changed
        ' up to, but not including, mIva7Changed gets a top rate of 21; any other date gets 23.
        ' The preselected rate is the top one for "POR" and the third entry for "SPA" and "MAD".
        ' Any other country gets four zero rates.
        If UCase(mUserCountry) = "POR" Then
            If DateValue(mOrcDt) >= mIva6Changed And DateValue(mOrcDt) < mIva7Changed Then
                zzz(0) = 0
                zzz(1) = 6
                zzz(2) = 13
                zzz(3) = 21
            Else
                zzz(0) = 0
                zzz(1) = 6
                zzz(2) = 13
                zzz(3) = 23
            End If
            sTaxaIva.EditText = zzz(3)
        ElseIf UCase(mUserCountry) = "SPA" Then
            zzz(0) = 0
            zzz(1) = 7
            zzz(2) = 16
            zzz(3) = 20
            sTaxaIva.EditText = zzz(2)
        ElseIf UCase(mUserCountry) = "MAD" Then
            zzz(0) = 0
            zzz(1) = 5
            zzz(2) = 13
            zzz(3) = 0
            sTaxaIva.EditText = zzz(2)
        Else
            zzz(0) = 0
            zzz(1) = 0
            zzz(2) = 0
            zzz(3) = 0
            sTaxaIva.EditText = zzz(0)
        End If
        For x As Integer = 0 To 3
            sTaxaIva.AddRow()
            sTaxaIva.set_ItemText(x, 0, zzz(x))
        Next

        'Define DataTable for products
        Dim myColumn As New DataColumn("Produto", GetType(System.String))
        myColumn.MaxLength = 16
        DT1.Columns.Add(myColumn)
        myColumn = New DataColumn("Nome", GetType(System.String))
        myColumn.MaxLength = 35
        DT1.Columns.Add(myColumn)
        myColumn = New DataColumn("Stock", GetType(System.Double))
        DT1.Columns.Add(myColumn)
        myColumn = New DataColumn("Preço1", GetType(System.Double))
        DT1.Columns.Add(myColumn)
        myColumn = New DataColumn("Preço2", GetType(System.Double))
        DT1.Columns.Add(myColumn)
        myColumn = New DataColumn("Preço3", GetType(System.Double))
        DT1.Columns.Add(myColumn)
        myColumn = New DataColumn("Preço4", GetType(System.Double))
        DT1.Columns.Add(myColumn)
        myColumn = New DataColumn("Preço5", GetType(System.Double))
        DT1.Columns.Add(myColumn)
        myColumn = New DataColumn("Preço6", GetType(System.Double))
        DT1.Columns.Add(myColumn)
        myColumn = New DataColumn("Recno", GetType(System.Int32))
        DT1.Columns.Add(myColumn)

        'Define datatable for Stocks
        DT2.Columns.Add("Tip")
        DT2.Columns.Add("Matricula")
        DT2.Columns.Add("Data")
        DT2.Columns.Add("Local")
        DT2.Columns.Add("Forn")
        DT2.Columns.Add("Pas")
        DT2.Columns.Add("Res")
        DT2.Columns.Add("Inicial")
        DT2.Columns.Add("Cortes")
        DT2.Columns.Add("Actual")
        DT2.Columns.Add("Recno")

        mProdButton = "off"

        lblEmbala.Visible = False
        sEmbala.Visible = False

        sKm.Visible = False

        ' Discounts, quantity, prices, VAT and notes start disabled when the form opens.
        sDesc1.Enabled = False
        sDesc2.Enabled = False
        sDesc3.Enabled = False
        sDesc4.Enabled = False

        sLinha.Enabled = False
        sAlter.Enabled = False

        sQuant.Enabled = False

        sUn.Enabled = False
        sEmbala.Enabled = False

        sUnit.Enabled = False
        sCusto.Enabled = False
        sPrazoEnt.Enabled = False
        sDesct1.Enabled = False
        sDesct2.Enabled = False
        sDesct3.Enabled = False
        sDesct4.Enabled = False

        sTaxaIva.Enabled = False

        sObsInt.Enabled = False
        sObsExt.Enabled = False

        sUnit.NumberOfDecimalDigits = mDec
        sCusto.NumberOfDecimalDigits = mDec

        ' With no mBobId, the lower panel is hidden, and the product panel and grid are stretched
        ' to take its space.
        If Trim(mBobId) = "" Then
            NicePanel3.Height = 688
            Grid1.Height = 648
            NicePanel4.Hide()
        End If

        'Ensure grid column widths
        Grid1.DisplayLayout.Bands(0).Columns("Produto").Width = 75
        Grid1.DisplayLayout.Bands(0).Columns("Nome").Width = 235
        Grid1.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Grid1.DisplayLayout.Bands(0).Columns("Preço1").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Preço2").Width = 70
        ' A two-decimal format is used only when mDec is exactly 2; any other value, such as 3,
        ' gets five decimals.
        If mDec = 2 Then
            Grid1.DisplayLayout.Bands(0).Columns("Preço1").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Preço2").Format = "###,##0.00"
        Else
            Grid1.DisplayLayout.Bands(0).Columns("Preço1").Format = "###,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Preço2").Format = "###,##0.00000"
        End If

        mDesct1 = 0
        mDesct2 = 0
        mDesct3 = 0
        mDesct4 = 0

        ' Scans every item of this quote in index order and keeps the last non-blank line number
        ' other than "999". The mLinha reset just before it is what makes a quote with no items
        ' count as empty.
        mLinha = Space(3)
        XUSE(fPCFITE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFITE1"))
        sx_Seek(mNumber)
        While sx_GetString("I_ORCAM") = mNumber And Not sx_Eof()
            If Trim(sx_GetString("I_LINHA")) <> "" And sx_GetString("I_LINHA") <> "999" Then mLinha = sx_GetString("I_LINHA")
            sx_Skip(1)
        End While
        sx_Close()
        ' The next line number is the last one plus one, padded to three digits. For "005": Val
        ' gives 5, plus 1002 makes 1007, Str gives " 1007" with a leading sign space, and Mid from
        ' position 3 gives "007". The padding holds while the previous number is at most 997. An
        ' empty quote starts at "002".
        If Trim(mLinha) = "" Then mLinha = "002" Else mLinha = Str(Val(mLinha) + 1002) : mLinha = Mid(mLinha, 3, 3)

        sLinha.Text = mLinha
        sPrazoEnt.Text = mPrazoEnt
        ' The delivery date is the quote date plus the whole days of the lead time; Int drops any
        ' fraction, so 30.7 adds 30 days.
        sPrazoEntDt.Text = DateAdd(DateInterval.Day, Int(sPrazoEnt.Text), mOrcDt)

        NicePanel1.AllowDrop = True

        'Format decimals
        sUnit.NumberOfDecimalDigits = mDec
        sCusto.NumberOfDecimalDigits = mDec

        If Trim(mContrib) = "502884347" Then sKm.Checked = True

        Cursor = Cursors.Default

        'Format decimals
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

    End Sub


    Private Sub cmdReturn_ClickEvent(sender As System.Object, e As System.EventArgs)
        mFilter = ""
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Rebuilds DT1 on every call. mFilter picks the index (family, generic reference or name),
    ''' then the code seeks the trimmed search text and reads forward while the matching field's
    ''' first characters equal that text.
    ''' </summary>
    Public Function xShowProducts()

        'Fill Product's array with all compatible products
        DT1.Clear()

        XUSE(fPCFPRO, "SHARE")
        Select Case mFilter
            Case "Fam"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select

        sx_Seek(Trim(sProduct.Text))
        ' Pfchar is the length of the typed text, so only that many leading characters of each
        ' record are compared; typing "AB" lists every record whose key starts with "AB".
        Dim Pfchar = Len(Trim(sProduct.Text))
        Dim mSearch
        Select Case mFilter
            Case "Fam"
                mSearch = Mid(sx_GetString("P_PRODUCT"), 1, Pfchar)
            Case "Gen"
                mSearch = Mid(sx_GetString("P_REF_GEN"), 1, Pfchar)
            Case "Nom"
                mSearch = Mid(sx_GetString("P_NAME"), 1, Pfchar)
        End Select

        While (mSearch = Trim(sProduct.Text)) And Not sx_Eof()
            Dim Dr As DataRow = DT1.NewRow
            Dim mTmpProd As String = sx_GetString("P_PRODUCT")
            Dim mTmpName As String = sx_GetString("P_NAME")
            Dim mTmpVen1 As Double = sx_GetDouble("P_VEN1E")
            Dr("Produto") = sx_GetString("P_PRODUCT")
            Dr("Nome") = sx_GetString("P_NAME")
            ' The stock shown is the initial stock plus the quantity field, summed per product.
            Dr("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            Dr("Preço1") = sx_GetDouble("P_VEN1E")
            Dr("Preço2") = sx_GetDouble("P_VEN2E")
            Dr("Preço3") = sx_GetDouble("P_VEN3E")
            Dr("Preço4") = sx_GetDouble("P_VEN4E")
            Dr("Preço5") = sx_GetDouble("P_VEN5E")
            Dr("Preço6") = sx_GetDouble("P_VEN6E")
            ' The record number is stored with each row so the row can be traced back to its
            ' product record.
            Dr("Recno") = sx_RecNo()
            DT1.Rows.Add(Dr)
            sx_Skip(1)
            ' The comparison value is refreshed only before end of file. At end of file the loop
            ' condition stops on sx_Eof, so the stale mSearch does not matter.
            If Not sx_Eof() Then
                Select Case mFilter
                    Case "Fam"
                        mSearch = Mid(sx_GetString("P_PRODUCT"), 1, Pfchar)
                    Case "Gen"
                        mSearch = Mid(sx_GetString("P_REF_GEN"), 1, Pfchar)
                    Case "Nom"
                        mSearch = Mid(sx_GetString("P_NAME"), 1, Pfchar)
                End Select
            End If
        End While
        sx_Close()

        ' The grid is bound only after the table is full. Then the first row, if any, is made
        ' active and selected, so the keyboard starts on a product.
        Grid1.DataSource = DT1
        'Set Grid1 appearance
        Grid1.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue
        Grid1.Focus()
        If Grid1.Rows.Count > 0 Then
            Grid1.ActiveRow = Grid1.Rows(0)
            Grid1.Rows(0).Selected = True
        End If
        NicePanel1.AllowDrop = True

    End Function

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' mFilter is cleared so that the index choice in xShowProducts does not carry over from
        ' this search.
        mFilter = ""
        Me.Dispose()
    End Sub

End Class
