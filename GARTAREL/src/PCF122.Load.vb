' Lets the user pick products and fill in one line of the document that record mPointer1 points
' to. The Load handler reads that document's header and its client, fills the unit, packaging,
' VAT-rate and warehouse pick lists, works out the next line number, and sets up the product grid
' and entry fields. xShowProducts then refills DT1 with the products whose indexed field starts
' with the text in sProduct, using the index chosen by mFilter, and binds DT1 to Grid1. Each table
' is opened with XUSE and closed with sx_Close before the next one is opened, so the sx_ calls act
' on the table opened last. Both close handlers clear mFilter and dispose the form.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System.Data
Imports Apollo.ApolloAPI
Imports System
Imports System.Windows.Forms


Partial Public Class PCF122
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Steps run in this order because later ones use header values: mDocDt picks the VAT rates and
    ''' mNumber finds the existing lines.
    ''' </summary>
    Private Sub PCF122_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim xTmpPath As Object
        Dim z As Object
        Dim mArmazem As Object

        xSetTooltips()

        xTmpPath = XUSE(fPCFFCT, "SHARE")

        ' Moves to the header record at mPointer1; the F_ fields below are read from it.
        sx_Go(mPointer1)

        mType = sx_GetString("F_TYPE")
        mNumber = sx_GetString("F_NUMBER")
        mCliCode = sx_GetString("F_CLIENT")
        mDocDt = xx_GetDateString("F_INV_DT")
        z = sx_GetInteger("F_DAYS_PP")
        Dim mPrevDt As Object
        ' A blank previous date becomes xNodate rather than being parsed as a date.
        mPrevDt = IIf(Trim(sx_GetString("F_PREV_DT")) = "", xNodate, xx_GetDateString("F_PREV_DT"))
        mVend = sx_GetString("F_VEND")
        mStatus = sx_GetString("F_STATUS")
        mMoeda = sx_GetString("F_MOEDA")
        mCambio = sx_GetDouble("F_CAMBIO")
        z = sx_GetString("F_TAXA")
        mRound = sx_GetInteger("F_ROUND")
        mDept = sx_GetString("F_DEPT")
        mStockTp = sx_GetString("F_STOCK_TP")
        mRegion = sx_GetString("F_REGION")
        mDownTp = sx_GetString("F_DOWN_TP")
        mDown = sx_GetDouble("F_DOWN")
        mSin = sx_GetString("F_SIN")

        sx_Close()

        xTmpPath = XUSE(fNORVALIA, "SHARE") ' NORVALIA

        sx_SetOrder(sx_TagArea("NORVALIA1"))

        ' Looks up the client code in NORVALIA1 order. When no record is found, class, type and
        ' sin are blanked, but the plafond fields keep whatever values they already had.
        sx_Seek(mCliCode)

        If sx_Eof = 0 Then
            mCliClass = sx_GetString("C_CLASS")
            z = sx_GetString("C_NIVEL")
            mCliType = sx_GetString("C_TYPE")
            mCliSin = sx_GetString("C_SIN")
            mPlafond = sx_GetDouble("C_PLAFOND")
            mPlafInt = sx_GetDouble("C_PLAF_INT")
            mPlafond2 = sx_GetDouble("C_PLAFOND2")
            mPlafInt2 = sx_GetDouble("C_PLAF_IN2")
            mPlafMoe = sx_GetString("C_PLAF_MOE")
        Else
            mCliClass = ""
            mCliType = ""
            mCliSin = ""
        End If

        sx_Close()

        sUn.AllHeaderCaptions = "Unidades"
        sUn.MaxVisible = 5

        ' Unit codes are padded to three characters, with a blank first entry that becomes the
        ' default.
        Dim mUn(4) As String, j As Integer

        mUn(0) = "   "
        mUn(1) = "Mts"
        mUn(2) = "Km "
        mUn(3) = "Lts"
        mUn(4) = "Hr "

        For j = 0 To 4
            sUn.AddRow()
            sUn.set_ItemText(j, 0, mUn(j))
        Next

        sUn.EditText = mUn(0)

        sEmbala.AllHeaderCaptions = "Embalagem"
        sEmbala.MaxVisible = 4

        Dim mEmb(3) As String
        mEmb(0) = "   "
        mEmb(1) = "BOB"
        mEmb(2) = "PEC"
        mEmb(3) = "ROL"

        For j = 0 To 3
            sEmbala.AddRow()
            sEmbala.set_ItemText(j, 0, mEmb(j))
        Next

        sEmbala.EditText = mUn(0)

        sTaxaIva.AllHeaderCaptions = "Taxas de IVA"
        sTaxaIva.MaxVisible = 4

        Dim mTxIva(3) As String
        ' Both the rate list and the default rate depend on mUserCountry. For POR the top rate
        ' depends on the document date: a date on or after mIva6Changed and before mIva7Changed
        ' gives 0/6/13/21, and any other date gives 0/6/13/23, with the top rate as the default.
        ' SPA and MAD default to the third entry, and any other country gets four zero rates.
        If mUserCountry = "POR" Then
            If DateValue(mDocDt) >= mIva6Changed And DateValue(mDocDt) < mIva7Changed Then
                mTxIva(0) = 0 : mTxIva(1) = 6 : mTxIva(2) = 13 : mTxIva(3) = 21
            Else
                mTxIva(0) = 0 : mTxIva(1) = 6 : mTxIva(2) = 13 : mTxIva(3) = 23
            End If
            sTaxaIva.EditText = mTxIva(3)
        ElseIf mUserCountry = "SPA" Then
            mTxIva(0) = 0 : mTxIva(1) = 7 : mTxIva(2) = 16 : mTxIva(3) = 20
            sTaxaIva.EditText = mTxIva(2)
        ElseIf mUserCountry = "MAD" Then
            mTxIva(0) = 0 : mTxIva(1) = 5 : mTxIva(2) = 13 : mTxIva(3) = 0
            sTaxaIva.EditText = mTxIva(2)
        Else
            mTxIva(0) = 0 : mTxIva(1) = 0 : mTxIva(2) = 0 : mTxIva(3) = 0
            sTaxaIva.EditText = mTxIva(0)
        End If

        For j = 0 To 3
            sTaxaIva.AddRow()
            sTaxaIva.set_ItemText(j, 0, mTxIva(j))
        Next

        ' MaxVisible is set to the record count so that every warehouse shows without scrolling.
        ' mArmazem counts rows from 0 so that each row index matches the row AddRow has just
        ' created.
        XUSE(fPCFARM, "SHARE") ' PCFARM

        sArm.AllHeaderCaptions = "Cod;Armazém"
        sArm.MaxVisible = sx_RecCount

        sx_GoTop()

        mArmazem = 0
        While sx_Eof = 0
            sArm.AddRow()

            sArm.set_ItemText(mArmazem, 0, sx_GetString("A_CODE"))
            sArm.set_ItemText(mArmazem, 1, sx_GetString("A_NAME"))

            mArmazem = mArmazem + 1

            sx_Skip(1)
        End While

        sx_Close()

        sArm.EditText = mArmazemDefeito

        ' Three spaces mark that no existing line has been found yet.
        Dim mUltLinha
        mUltLinha = Space(3)
        xTmpPath = XUSE(fPCFMOV, "SHARE") ' PCFMOV

        sx_SetOrder(sx_TagArea("PCFMOVB"))

        ' Seeks the document's type-"2" movements in PCFMOVB order. The loop keeps the last
        ' non-blank line code other than "999", so mUltLinha ends with the last such line in index
        ' order.
        sx_Seek("2" & mNumber)

        While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mNumber And sx_Eof() = 0
            If Trim(sx_GetString("A_LINHA")) <> "" And sx_GetString("A_LINHA") <> "999" Then
                mUltLinha = sx_GetString("A_LINHA")
            End If

            sx_Skip(1)
        End While

        sx_Close()

        ' Line numbers go up in steps of two. With no lines the next one is "002". Otherwise, for
        ' example, "007" gives 7+1002=1009, and Mid takes "009"; the 1000 offset keeps the leading
        ' zeros. A last line above 997 wraps to a low number, for example 998 gives "000".
        If mUltLinha = Space(3) Then
            mUltLinha = "002"
        Else
            mUltLinha = Mid(CInt(mUltLinha) + 1002, 2, 3)
        End If

        sLinha.Text = mUltLinha

        ' DT1's column names are the ones xShowProducts fills. Recno carries the table record
        ' number and is hidden in the grid.
        Dim dtempcol As DataColumn

        dtempcol = New DataColumn("Produto", GetType(String)) : dtempcol.MaxLength = 16
        DT1.Columns.Add(dtempcol)

        dtempcol = New DataColumn("Nome", GetType(String)) : dtempcol.MaxLength = 35
        DT1.Columns.Add(dtempcol)

        dtempcol = New DataColumn("Stock", GetType(Double))
        DT1.Columns.Add(dtempcol)

        dtempcol = New DataColumn("Preço1", GetType(Double))
        DT1.Columns.Add(dtempcol)

        dtempcol = New DataColumn("Preço2", GetType(Double))
        DT1.Columns.Add(dtempcol)

        dtempcol = New DataColumn("Preço3", GetType(Double))
        DT1.Columns.Add(dtempcol)

        dtempcol = New DataColumn("Preço4", GetType(Double))
        DT1.Columns.Add(dtempcol)

        dtempcol = New DataColumn("Preço5", GetType(Double))
        DT1.Columns.Add(dtempcol)

        dtempcol = New DataColumn("Preço6", GetType(Double))
        DT1.Columns.Add(dtempcol)

        dtempcol = New DataColumn("Recno", GetType(Int32))
        DT1.Columns.Add(dtempcol)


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

        ' mDec of 5 shows prices with five decimals; any other value shows two.
        If mDec = 5 Then
            Grid1.DisplayLayout.Bands(0).Columns("Preço1").Format = "##,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Preço2").Format = "##,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Preço3").Format = "##,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Preço4").Format = "##,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Preço5").Format = "##,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Preço6").Format = "##,##0.00000"
        Else
            Grid1.DisplayLayout.Bands(0).Columns("Preço1").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Preço2").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Preço3").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Preço4").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Preço5").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Preço6").Format = "###,##0.00"
        End If

        ' DT2 columns are added by name only, so they hold strings.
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

        lblEmbala.Visible = False
        sEmbala.Visible = False
        sKm.Visible = False

        Me.Focus()
        NicePanel1.Focus()
        sProduct.Focus()

        ' All line-entry fields start disabled.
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
        sObs.Enabled = False

        ' Without a mBobId the lower panel is hidden, and the upper panel and grid are made taller
        ' to fill the space.
        If Trim(mBobId) = "" Then
            NicePanel2.Height = 688
            Grid1.Height = 648
            NicePanel3.Hide()
        End If

        mDesct1 = 0
        mDesct2 = 0
        mDesct3 = 0
        mDesct4 = 0

        ' Type "C" shows the invoice field and check button, and relabels the date field as the
        ' invoice date, shown read-only.
        If mType = "C" Then
            sFatura.Visible = True
            Label22.Visible = True
            btnCheck.Visible = True
            lblDateDev.Visible = True
            lblDateDev.Text = "Data da Fatura"
            sDateDev.Visible = True
            sDateDev.Enabled = False
        Else
            sFatura.Visible = False
            Label22.Visible = False
            btnCheck.Visible = False
        End If

        ' This runs after the type check, so a blank mBobId hides the date field even for type
        ' "C".
        If Trim(mBobId) = "" Then
            lblEmbala.Visible = False
            sEmbala.Visible = False
            lblDateDev.Visible = False
            sDateDev.Visible = False
        End If

        ' Regional detection is turned off so that these fields use mDecSym, mDecSep and mDec
        ' instead of the system number settings.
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

        If mSmallScreen = True Then
            WindowState = FormWindowState.Maximized
        End If

    End Sub

    ''' <summary>
    ''' Clears the shared mFilter before disposing, so it does not carry over.
    ''' </summary>
    Private Sub cmdReturn_ClickEvent(sender As Object, e As EventArgs)
        mFilter = ""
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' DT1 is cleared first, so each call shows only the current search.
    ''' </summary>
    Function xShowProducts()
        DT1.Clear()

        Dim xTmpPath As Object

        xTmpPath = XUSE(fPCFPRO, "SHARE")

        Dim z, mStart As Object, drow As DataRow

        ' mFilter picks the index: product code, generic reference or name. Any other value leaves
        ' the table's current order.
        Select Case mFilter
            Case "Fam"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select

        ' Seeks the typed text, then compares the first z characters of the indexed field with it.
        ' For example, "AB" gives z=2, so "ABC1" and "ABD2" are listed and the loop stops at
        ' "AC01". With blank text z is 0 and every prefix is empty, so for the three known filters
        ' the loop runs to the end of the file.
        sx_Seek(Trim(sProduct.Text))

        z = Len(Trim(sProduct.Text))

        Select Case mFilter
            Case "Fam"
                mStart = Mid(sx_GetString("P_PRODUCT"), 1, z)
            Case "Gen"
                mStart = Mid(sx_GetString("P_REF_GEN"), 1, z)
            Case "Nom"
                mStart = Mid(sx_GetString("P_NAME"), 1, z)
        End Select

        While mStart = Trim(sProduct.Text) And Not sx_Eof()
            drow = DT1.NewRow

            Dim mProduct
            Dim mName, mPrice
            mProduct = sx_GetString("P_PRODUCT")
            mName = sx_GetString("P_NAME")
            mPrice = sx_GetDouble("P_VEN1E")
            drow("Produto") = sx_GetString("P_PRODUCT")
            drow("Nome") = sx_GetString("P_NAME")
            ' Stock shown is the initial stock plus the moved quantity.
            drow("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            drow("Preço1") = sx_GetDouble("P_VEN1E")
            drow("Preço2") = sx_GetDouble("P_VEN2E")
            drow("Preço3") = sx_GetDouble("P_VEN3E")
            drow("Preço4") = sx_GetDouble("P_VEN4E")
            drow("Preço5") = sx_GetDouble("P_VEN5E")
            drow("Preço6") = sx_GetDouble("P_VEN6E")
            drow("Recno") = sx_RecNo
            DT1.Rows.Add(drow)

            sx_Skip(1)

            ' The prefix is only re-read while a record remains; at end of file the loop ends
            ' through its sx_Eof test.
            If Not sx_Eof Then
                Select Case mFilter
                    Case "Fam"
                        mStart = Mid(sx_GetString("P_PRODUCT"), 1, z)
                    Case "Gen"
                        mStart = Mid(sx_GetString("P_REF_GEN"), 1, z)
                    Case "Nom"
                        mStart = Mid(sx_GetString("P_NAME"), 1, z)
                End Select
            End If
        End While

        sx_Close()
        ' After binding, the first row, if any, is made active and selected so the keyboard can
        ' work in the grid at once.
        Grid1.DataSource = DT1

        Grid1.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue

        Grid1.Focus()
        If Grid1.Rows.Count > 0 Then
            Grid1.ActiveRow = Grid1.Rows(0)
            Grid1.Rows(0).Selected = True
        End If

    End Function

    ''' <summary>
    ''' Does the same as cmdReturn_ClickEvent: clears mFilter and disposes the form.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        mFilter = ""
        Me.Dispose()
    End Sub

End Class
