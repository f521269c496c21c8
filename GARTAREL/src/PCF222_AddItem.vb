''' <summary>
''' Dialog that adds one line to the supplier document selected in Dranovik1.mPointer1. It writes
''' the line to PCFMOV, updates stock and recalculates the document.
''' </summary>
Public Class PCF222_AddItem
    ''' <summary>
    ''' DT1 holds the product search results that xShowProducts rebuilds and binds to Grid1. The
    ''' string fields carry values between handlers. mInvDt, mRegion and mDept come from the
    ''' document header in Load, mForSin from the supplier record, and mCabo from the product picked
    ''' in Grid1_DoubleClick. mIvaTp is set to "-" or "+" from sIvaTp before each xCalcItem call.
    ''' All of them end up in the PCFMOV line that btnSave_Click writes.
    ''' </summary>
    Dim DT1 As New DataTable("Produtos") : Dim mInvDt, mForSin, mIvaTp, mCabo, mRegion, mDept As String

    ''' <summary>
    ''' Reads the header of the document at Dranovik1.mPointer1 and looks up its supplier. It then
    ''' fills the fixed dropdowns and the warehouse list, proposes the next line number and builds
    ''' the empty search table. The detail fields start disabled; Grid1_DoubleClick calls xUnProtect
    ''' to open them once a product is picked.
    ''' </summary>
    Private Sub PCF222_AddItem_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ii As Object
        Dim i As Integer

        ' Each XUSE opens one table and is closed before the next is opened. The header values are
        ' copied into Dranovik1 because the save path reads them after this table is closed.
        DranovikX.XUSE(Dranovik1.fPCFENT, "SHARE")
        ' sx_Go positions by record number, so mPointer1 must be a PCFENT record number, not a key
        ' value.
        Apollo.ApolloAPI.sx_Go(Dranovik1.mPointer1)
        Dranovik1.mNumber = Apollo.ApolloAPI.sx_GetString("F_NUMBER")
        Dranovik1.mForCode = Apollo.ApolloAPI.sx_GetString("F_CLIENT")
        Dranovik1.mForName = Apollo.ApolloAPI.sx_GetString("F_NAME")
        Dranovik1.mStatus = Apollo.ApolloAPI.sx_GetString("F_STATUS")
        Dranovik1.mType = Apollo.ApolloAPI.sx_GetString("F_TYPE")
        Dranovik1.mStockTp = Apollo.ApolloAPI.sx_GetString("F_STOCK_TP")
        ' The invoice date is kept as a string. It chooses the Portuguese IVA set below, is
        ' written to A_DATE and A_DATE_DOC, and is passed to xUpdatePro on save.
        mInvDt = Dranovik4.xx_GetDateString("F_INV_DT")
        mRegion = Apollo.ApolloAPI.sx_GetString("F_REGION")
        mDept = Apollo.ApolloAPI.sx_GetString("F_DEPT")
        ii = Apollo.ApolloAPI.sx_GetDouble("F_TOTLIQ")
        Dranovik1.mMoeda = Apollo.ApolloAPI.sx_GetString("F_MOEDA")
        Dranovik1.mRound = Apollo.ApolloAPI.sx_GetInteger("F_ROUND")
        Dranovik1.mCambio = Apollo.ApolloAPI.sx_GetDouble("F_CAMBIO")
        Apollo.ApolloAPI.sx_Close()

        DranovikX.XUSE(Dranovik1.fPCFFOR, "SHARE")
        ' Looks up the supplier code in the PCFFOR1 order. When the seek ends at end of file,
        ' mForSin stays blank and the saved line gets an empty A_CONTRIB.
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFFOR1"))
        Apollo.ApolloAPI.sx_Seek(Dranovik1.mForCode)
        If Apollo.ApolloAPI.sx_Eof = False Then
            mForSin = Apollo.ApolloAPI.sx_GetString("F_SIN")
        Else
            mForSin = ""
        End If
        Apollo.ApolloAPI.sx_Close()

        '+++ Unidades +++++++++++++++++++++++++++++++++++++++++++++++
        sUn.AllHeaderCaptions = "Unidades" : sUn.MaxVisible = 5
        ' The first unit entry is blank, so a line can be saved without a unit; sUn.EditText is
        ' what btnSave_Click writes to A_UN.
        Dim mUni(4) As String
        mUni(0) = "   " : mUni(1) = "Mts" : mUni(2) = "Km " : mUni(3) = "Lts" : mUni(4) = "Hr "
        For i = 0 To 4
            sUn.AddRow()
            sUn.set_ItemText(i, CType(0, Short), mUni(i))
        Next
        sUn.EditText = mUni(0)

        '+++ Embalagens ++++++++++++++++++++++++++++++++++++++++++++++
        sEmbala.AllHeaderCaptions = "Embalagem" : sEmbala.MaxVisible = 4
        ' The packaging list stays hidden unless the picked product has P_CABO "S";
        ' Grid1_DoubleClick shows it in that case.
        Dim mPck(3) As String
        mPck(0) = "   " : mPck(1) = "BOB" : mPck(2) = "PEC" : mPck(3) = "ROL"
        For i = 0 To 3
            sEmbala.AddRow()
            sEmbala.set_ItemText(i, CType(0, Short), mPck(i))
        Next
        sEmbala.EditText = mUni(0)

        '+++ Taxas deIva ++++++++++++++++++++++++++++++++++++++++++++++
        sTaxaIva.AllHeaderCaptions = "Taxas de IVA" : sTaxaIva.MaxVisible = 4
        Dim mIva(3) As String
        ' The four IVA rates depend on mUserCountry. For POR, an invoice date from mIva6Changed up
        ' to, but not including, mIva7Changed gives a top rate of 21; any other date gives 23. The
        ' proposed default is the top rate for POR, the third entry (16 or 13) for SPA and MAD,
        ' and 0 elsewhere. Grid1_DoubleClick later replaces it with the product's P_IVA.
        If Dranovik1.mUserCountry = "POR" Then
            If DateValue(mInvDt) >= Dranovik1.mIva6Changed And DateValue(mInvDt) < Dranovik1.mIva7Changed Then
                mIva(0) = "0" : mIva(1) = "6" : mIva(2) = "13" : mIva(3) = "21"
            Else
                mIva(0) = "0" : mIva(1) = "6" : mIva(2) = "13" : mIva(3) = "23"
            End If
            sTaxaIva.EditText = mIva(3)
        ElseIf Dranovik1.mUserCountry = "SPA" Then
            mIva(0) = "0" : mIva(1) = "7" : mIva(2) = "16" : mIva(3) = "20"
            sTaxaIva.EditText = mIva(2)
        ElseIf Dranovik1.mUserCountry = "MAD" Then
            mIva(0) = "0" : mIva(1) = "5" : mIva(2) = "13" : mIva(3) = "0"
            sTaxaIva.EditText = mIva(2)
        Else
            mIva(0) = "0" : mIva(1) = "0" : mIva(2) = "0" : mIva(3) = "0"
            sTaxaIva.EditText = mIva(0)
        End If
        For i = 0 To 3
            sTaxaIva.AddRow()
            sTaxaIva.set_ItemText(i, CType(0, Short), mIva(i))
        Next

        '+++ Armazem +++++++++++++++++++++++++++++++++++++++++++++++++
        DranovikX.XUSE(Dranovik1.fPCFARM, "SHARE")
        ' Every PCFARM record is listed from the top. The chosen code, which defaults to
        ' mArmazemDefeito, is saved as A_LOC and passed to xUpdatePro as the warehouse.
        sArm.AllHeaderCaptions = "Cod;Armazém"
        sArm.MaxVisible = Apollo.ApolloAPI.sx_RecCount()
        Apollo.ApolloAPI.sx_GoTop()
        Dim yy : yy = 0
        Do While Apollo.ApolloAPI.sx_Eof() = 0
            sArm.AddRow()
            sArm.set_ItemText(yy, 0, Apollo.ApolloAPI.sx_GetString("A_CODE"))
            sArm.set_ItemText(yy, 1, Apollo.ApolloAPI.sx_GetString("A_NAME"))
            yy = yy + 1 : Apollo.ApolloAPI.sx_Skip(1)
        Loop
        Apollo.ApolloAPI.sx_Close()
        sArm.EditText = Dranovik1.mArmazemDefeito

        '++ Linha +++++++++++++++++++++++++++++++++++++++++++++++++++++++
        yy = Space(3)
        ' Walks this document's lines in PCFMOVB order. The seek key is "1" plus the document
        ' number, the same A_TYPE "1" that btnSave_Click writes. The loop keeps the last A_LINHA
        ' met that is neither blank nor "999".
        DranovikX.XUSE(Dranovik1.fPCFMOV, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFMOVB"))
        Apollo.ApolloAPI.sx_Seek("1" & Dranovik1.mNumber)
        Do While Apollo.ApolloAPI.sx_GetString("A_TYPE") = "1" And Apollo.ApolloAPI.sx_GetString("A_NUMBER") = Dranovik1.mNumber And Apollo.ApolloAPI.sx_Eof() = 0
            If Trim(Apollo.ApolloAPI.sx_GetString("A_LINHA")) <> "" And Apollo.ApolloAPI.sx_GetString("A_LINHA") <> "999" Then
                yy = Apollo.ApolloAPI.sx_GetString("A_LINHA")
            End If
            Apollo.ApolloAPI.sx_Skip(1)
        Loop
        Apollo.ApolloAPI.sx_Close()
        ' With no usable line the first number is "002". Otherwise 1002 is added and characters 2
        ' to 4 are taken, so a last line of "005" gives 1007 and then "007". Numbers step by two
        ' and keep three digits.
        If yy = Space(3) Then
            yy = "002"
        Else
            yy = Mid(CType(yy, Integer) + 1002, 2, 3)
        End If
        sLinha.Text = yy

        '+++ Cria vazio DataTable Produtos +++++++++++++++++++++++
        Dim dc As DataColumn = New DataColumn("Produto", GetType(System.String)) : dc.MaxLength = 16
        ' Produto and Nome are capped at 16 and 35 characters. Recno keeps the PCFPRO record
        ' number, so Grid1_DoubleClick can reopen the product without a second search.
        DT1.Columns.Add(dc)
        dc = New DataColumn("Nome", GetType(System.String)) : dc.MaxLength = 35
        DT1.Columns.Add(dc)
        dc = New DataColumn("Stock", GetType(System.Double))
        DT1.Columns.Add(dc)
        dc = New DataColumn("Preço1", GetType(System.Double))
        DT1.Columns.Add(dc)
        dc = New DataColumn("Preço2", GetType(System.Double))
        DT1.Columns.Add(dc)
        dc = New DataColumn("Preço3", GetType(System.Double))
        DT1.Columns.Add(dc)
        dc = New DataColumn("Preço4", GetType(System.Double))
        DT1.Columns.Add(dc)
        dc = New DataColumn("Preço5", GetType(System.Double))
        DT1.Columns.Add(dc)
        dc = New DataColumn("Preço6", GetType(System.Double))
        DT1.Columns.Add(dc)
        dc = New DataColumn("Recno", GetType(System.Int32))
        DT1.Columns.Add(dc)

        ' Prices show five decimals when Dranovik1.mDec is 5 and two otherwise. Recno stays hidden
        ' but still travels with each row.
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
        If Dranovik1.mDec = 5 Then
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


        ' Until xUnProtect runs, only the product code and the search buttons are meant for input.
        lblEmbala.Visible = False
        sEmbala.Visible = False
        Me.Focus()
        NicePanel1.Focus()
        sProduct.Focus()
        sDesc1.Enabled = False
        sDesc2.Enabled = False
        sDesc3.Enabled = False
        sDesc4.Enabled = False
        sQuant.Enabled = False
        sUn.Enabled = False
        sEmbala.Enabled = False
        sUnit.Enabled = False
        sDesct1.Enabled = False
        sDesct2.Enabled = False
        sDesct3.Enabled = False
        sDesct4.Enabled = False
        sTaxaIva.Enabled = False
        NicePanel2.Height = 688
        Grid1.Height = 648
        Dranovik1.mDesct1 = 0 : Dranovik1.mDesct2 = 0 : Dranovik1.mDesct3 = 0 : Dranovik1.mDesct4 = 0
        ' Label22 shows only for documents of type "C", the same type that makes the stock
        ' movement outgoing in btnSave_Click.
        If Dranovik1.mType = "C" Then
            Label22.Visible = True
        Else
            Label22.Visible = False
        End If
        ' sUnit takes its decimal symbol, grouping symbol and digit count from Dranovik1 instead
        ' of the Windows regional settings.
        sUnit.NumberDetectRegionalOptions = False
        sUnit.NumberDigitGroupingSymbol = "~"
        sUnit.NumberDecimalSymbol = Dranovik1.mDecSym
        sUnit.NumberDigitGroupingSymbol = Dranovik1.mDecSep
        sUnit.NumberOfDecimalDigits = Dranovik1.mDec
    End Sub
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes without writing anything. The shared filter mode is cleared so it does not
        ' outlive this dialog.
        Dranovik1.mFilter = ""
        Dispose()
    End Sub

    Private Sub btnFam_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFam.Click
        ' Each search button stores its mode in Dranovik1.mFilter before calling xOpenProds,
        ' because xShowProducts reads the mode from there and not from the argument.
        Dranovik1.mFilter = "Fam"
        xOpenProds(Dranovik1.mFilter)
    End Sub
    Private Sub btnGen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGen.Click
        Dranovik1.mFilter = "Gen"
        xOpenProds(Dranovik1.mFilter)
    End Sub
    Private Sub btnNom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNom.Click
        Dranovik1.mFilter = "Nom"
        xOpenProds(Dranovik1.mFilter)
    End Sub

    ''' <summary>
    ''' Requires a non-blank search text, then seeks it in the order for the chosen mode. In
    ''' xShowProducts the key compared is P_PRODUCT for PCFPRO1, P_REF_GEN for PCFPRO4 and P_NAME
    ''' for PCFPRO2; any other mode leaves the order unchanged. Only an end-of-file seek is rejected
    ''' here, and prefix matching is left to xShowProducts. The table is closed first because
    ''' xShowProducts reopens it with its own XUSE.
    ''' </summary>
    Public Function xOpenProds(ByVal mTypeSearch)
        If Trim(sProduct.Text) = "" Then
            MsgBox("Necessário um código", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Dranovik1.mSystemName)
            sProduct.Focus()
            Exit Function
        End If

        DranovikX.XUSE(Dranovik1.fPCFPRO, "SHARE")
        Select Case mTypeSearch
            Case "Fam" : Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO1"))
            Case "Gen" : Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO4"))
            Case "Nom" : Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO2"))
        End Select
        Apollo.ApolloAPI.sx_Seek(Trim(sProduct.Text))
        If Apollo.ApolloAPI.sx_Eof() = True Then
            Apollo.ApolloAPI.sx_Close()
            MsgBox("Não existem produtos para essa selecção", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Dranovik1.mSystemName)
            Exit Function
        End If

        Apollo.ApolloAPI.sx_Close()
        xShowProducts()
    End Function

    ''' <summary>
    ''' Lists every product whose key field starts with the trimmed search text. j is the text
    ''' length and jj is the first j characters of the current key, and rows are added while the two
    ''' are equal. For example, "AB" against keys AB01, AB02, AC01 gives two rows and stops at AC01.
    ''' DT1 is cleared first, so each search replaces the previous results.
    ''' </summary>
    Public Function xShowProducts()
        Dim i, j, jj
        DT1.Clear()

        DranovikX.XUSE(Dranovik1.fPCFPRO, "SHARE")
        Select Case Dranovik1.mFilter
            Case "Fam" : Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO1")) ' Familia
            Case "Gen" : Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO4")) ' Genérico
            Case "Nom" : Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO2")) : End Select ' Nome
        Apollo.ApolloAPI.sx_Seek(Trim(sProduct.Text))

        j = Len(Trim(sProduct.Text))
        Select Case Dranovik1.mFilter
            Case "Fam" : jj = Mid(Apollo.ApolloAPI.sx_GetString("P_PRODUCT"), 1, j)    ' Familia
            Case "Gen" : jj = Mid(Apollo.ApolloAPI.sx_GetString("P_REF_GEN"), 1, j)    ' Genérico
            Case "Nom" : jj = Mid(Apollo.ApolloAPI.sx_GetString("P_NAME"), 1, j) : End Select    ' Nome
        Do While jj = Trim(sProduct.Text) And Not Apollo.ApolloAPI.sx_Eof()
            Dim row As DataRow = DT1.NewRow()
            Dim mStkTotal, mProduct, mName
            mProduct = Apollo.ApolloAPI.sx_GetString("P_PRODUCT")
            mName = Apollo.ApolloAPI.sx_GetString("P_NAME")
            mStkTotal = Apollo.ApolloAPI.sx_GetDouble("P_VEN1E")
            row("Produto") = Apollo.ApolloAPI.sx_GetString("P_PRODUCT")
            row("Nome") = Apollo.ApolloAPI.sx_GetString("P_NAME")
            ' The stock shown is the initial stock P_STK_INI plus the movement quantity P_STK_QUA.
            row("Stock") = Apollo.ApolloAPI.sx_GetDouble("P_STK_INI") + Apollo.ApolloAPI.sx_GetDouble("P_STK_QUA")
            row("Preço1") = Apollo.ApolloAPI.sx_GetDouble("P_VEN1E")
            row("Preço2") = Apollo.ApolloAPI.sx_GetDouble("P_VEN2E")
            row("Preço3") = Apollo.ApolloAPI.sx_GetDouble("P_VEN3E")
            row("Preço4") = Apollo.ApolloAPI.sx_GetDouble("P_VEN4E")
            row("Preço5") = Apollo.ApolloAPI.sx_GetDouble("P_VEN5E")
            row("Preço6") = Apollo.ApolloAPI.sx_GetDouble("P_VEN6E")
            row("Recno") = Apollo.ApolloAPI.sx_RecNo
            DT1.Rows.Add(row)
            Apollo.ApolloAPI.sx_Skip(1)
            ' The key is re-read only when not at end of file; at end of file the loop condition
            ' ends the walk.
            If Not Apollo.ApolloAPI.sx_Eof() Then
                Select Case Dranovik1.mFilter
                    Case "Fam" : jj = Mid(Apollo.ApolloAPI.sx_GetString("P_PRODUCT"), 1, j)    ' Familia
                    Case "Gen" : jj = Mid(Apollo.ApolloAPI.sx_GetString("P_REF_GEN"), 1, j)    ' Genérico
                    Case "Nom" : jj = Mid(Apollo.ApolloAPI.sx_GetString("P_NAME"), 1, j) : End Select   ' Nome
            End If
        Loop
        Apollo.ApolloAPI.sx_Close()
        ' Assigning the DataSource raises Grid1_InitializeLayout. The first row is then made
        ' active and selected, because Grid1_DoubleClick does nothing while ActiveRow is Nothing.
        Grid1.DataSource = DT1
        Grid1.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue
        Grid1.Focus()
        If Grid1.Rows.Count > 0 Then
            Grid1.ActiveRow = Grid1.Rows(0)
            Grid1.Rows(0).Selected = True
        End If
    End Function

    Private Sub btnCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        ' Recomputes the line with the current field values and refreshes the four total boxes
        ' without saving. The discount is gross minus net, both taken from the rounded texts. For
        ' example, quantity 10 at 5.00 gives 50.00 gross, and if mLiq comes back as 45.00 the
        ' discount shows 5.00.
        If sIvaTp.Checked = True Then mIvaTp = "-" Else mIvaTp = "+"
        Dranovik1.xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text,
                            mIvaTp, sTaxaIva.EditText, Dranovik1.mMoeda, Dranovik1.mCambio)
        ' xCalcItem leaves its results in Dranovik1.mLiq and mUnitAfterDiscount.
        sComDesc.Text = Format(Dranovik1.mLiq, "###,##0.00")
        sSemDesc.Text = Format(CType(sQuant.Text, Double) * CType(sUnit.Text, Double), "###,##0.00")
        sDesconto.Text = Format(CType(sSemDesc.Text, Double) - CType(sComDesc.Text, Double), "###,##0.00")
        If Dranovik1.mDec = 5 Then
            sUnitCom.Text = Format(Dranovik1.mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(Dranovik1.mUnitAfterDiscount, "###,##0.00")
        End If
    End Sub

    ''' <summary>
    ''' Reopens the chosen product by the record number in the hidden Recno cell. Its six sale
    ''' prices go to Dranovik1.mUnit to mUnit6, and the first one becomes the proposed unit price in
    ''' sUnit.
    ''' </summary>
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        If Grid1.ActiveRow Is Nothing Then Exit Sub
        Dim j As Object = Grid1.ActiveRow.Index
        sProduct.Text = Grid1.Rows(j).Cells("Produto").Text
        Dim mRecno As String = Grid1.Rows(j).Cells("Recno").Text
        ' +++++ Com mRecno chama ficha de produtos +++++++++++++++++++++++++++
        DranovikX.XUSE(Dranovik1.fPCFPRO, "SHARE")
        Apollo.ApolloAPI.sx_Go(mRecno)
        Dranovik1.mProduct = Apollo.ApolloAPI.sx_GetString("P_PRODUCT")
        Dim mName, mUnit, mUnit2, mUnit3, mProm, mWarn, mEmbala
        mName = Apollo.ApolloAPI.sx_GetString("P_NAME")
        mUnit = Apollo.ApolloAPI.sx_GetDouble("P_EPMC")
        ' The product's own IVA rate replaces the default that Load proposed.
        Dranovik1.mTaxaIva = Apollo.ApolloAPI.sx_GetDouble("P_IVA")
        Dranovik1.mUnit = Apollo.ApolloAPI.sx_GetDouble("P_VEN1E")
        Dranovik1.mUnit2 = Apollo.ApolloAPI.sx_GetDouble("P_VEN2E")
        Dranovik1.mUnit3 = Apollo.ApolloAPI.sx_GetDouble("P_VEN3E")
        Dranovik1.mUnit4 = Apollo.ApolloAPI.sx_GetDouble("P_VEN4E")
        Dranovik1.mUnit5 = Apollo.ApolloAPI.sx_GetDouble("P_VEN5E")
        Dranovik1.mUnit6 = Apollo.ApolloAPI.sx_GetDouble("P_VEN6E")
        mCabo = Apollo.ApolloAPI.sx_GetString("P_CABO")
        mWarn = Apollo.ApolloAPI.sx_GetString("P_WARN")
        Dranovik1.mDesctCd = Apollo.ApolloAPI.sx_GetString("P_DESCT_CD")
        Apollo.ApolloAPI.sx_Close()

        ' The supplier and product discounts are read back from Dranovik1.mDesct1 to mDesct4 just
        ' below.
        Dranovik2.xDescon("F", Dranovik1.mForCode, Dranovik1.mProduct)
        sProduct.Text = Dranovik1.mProduct
        sDesc1.Text = mName
        sUnit.Text = Dranovik1.mUnit
        sDesct1.Text = Dranovik1.mDesct1
        sDesct2.Text = Dranovik1.mDesct2
        sDesct3.Text = Dranovik1.mDesct3
        sDesct4.Text = Dranovik1.mDesct4
        sTaxaIva.EditText = Dranovik1.mTaxaIva
        ' Quantity starts at 1, so mLiq starts as 1 × mUnit until xCalcItem recomputes it.
        sQuant.Text = 1
        Dranovik1.mLiq = sQuant.Text * Dranovik1.mUnit
        ' mCabo also goes to A_CABO on save, so the same product flag decides both the packaging
        ' field and the saved value.
        If mCabo = "S" Then
            lblEmbala.Visible = True
            sEmbala.Visible = True
        End If
        j = Dranovik1.mUnit
        ' Any text in P_WARN is shown to the user once, when the product is picked.
        If Trim(mWarn) <> "" Then
            MsgBox(mWarn, vbInformation, Dranovik1.mSystemName)
        End If
        ' After this call the product code is locked and the detail fields are editable, so the
        ' line stays tied to the picked product.
        xUnProtect()
        NicePanel1.Focus()
        sQuant.Focus()
    End Sub

    ''' <summary>
    ''' Reverses the disabling done in Load and also disables sProduct. In this class it is called
    ''' only from Grid1_DoubleClick.
    ''' </summary>
    Function xUnProtect()
        sProduct.Enabled = False
        sDesc1.Enabled = True
        sDesc2.Enabled = True
        sDesc3.Enabled = True
        sDesc4.Enabled = True
        sQuant.Enabled = True
        sUn.Enabled = True
        sEmbala.Enabled = True
        sUnit.Enabled = True
        sDesct1.Enabled = True
        sDesct2.Enabled = True
        sDesct3.Enabled = True
        sDesct4.Enabled = True
        sTaxaIva.Enabled = True
    End Function

    ''' <summary>
    ''' Runs when xShowProducts assigns DT1 as the DataSource. It sets the widths and the format of
    ''' the first two price columns: two decimals when mDec is 2, five otherwise.
    ''' </summary>
    Private Sub Grid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid1.InitializeLayout
        Grid1.DisplayLayout.Bands(0).Columns("Produto").Width = 75
        Grid1.DisplayLayout.Bands(0).Columns("Nome").Width = 235
        Grid1.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Grid1.DisplayLayout.Bands(0).Columns("Preço1").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Preço2").Width = 70
        If Dranovik1.mDec = 2 Then
            Grid1.DisplayLayout.Bands(0).Columns("Preço1").Format = "##,###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Preço2").Format = "##,###,##0.00"
        Else
            Grid1.DisplayLayout.Bands(0).Columns("Preço1").Format = "###,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Preço2").Format = "###,##0.00000"
        End If
    End Sub

    Private Sub PCF222_AddItem_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Activated
        ' The product code gets the focus each time the dialog becomes active.
        sProduct.SetFocus()
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim j, jj

        ' Disabled first so a second click cannot append a second line. Every exit before the
        ' write enables it again; after a successful save the form is disposed.
        btnSave.Enabled = False
        If Not IsNumeric(sQuant.Text) Or Not IsNumeric(sUnit.Text) Then
            MsgBox("Quantidade e preço necessários", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Dranovik1.mSystemName)
            btnSave.Enabled = True
            Exit Sub
        End If
        If sIvaTp.Checked = True Then mIvaTp = "-" Else mIvaTp = "+"
        ' Recomputes with the current fields, so mLiq and mUnitAfterDiscount match the values
        ' being saved even if btnCalc was never pressed.
        Dranovik1.xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text,
                           mIvaTp, sTaxaIva.EditText, Dranovik1.mMoeda, Dranovik1.mCambio)
        sComDesc.Text = Format(Dranovik1.mLiq, "###,##0.00")
        sSemDesc.Text = Format(CType(sQuant.Text, Double) * CType(sUnit.Text, Double), "###,##0.00")
        sDesconto.Text = Format(CType(sSemDesc.Text, Double) - CType(sComDesc.Text, Double), "###,##0.00")
        If Dranovik1.mDec = 5 Then
            sUnitCom.Text = Format(Dranovik1.mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(Dranovik1.mUnitAfterDiscount, "##,###,##0.00")
        End If

        If sIvaTp.Checked = True Then
            mIvaTp = "-"
        Else
            mIvaTp = "+"
        End If
        Dranovik1.mErrosTexto = ""
        If Dranovik1.mErrosTexto <> "" Then
            MsgBox(Dranovik1.mErrosTexto, MsgBoxStyle.Critical, Dranovik1.mSystemName)
            Dranovik1.mErrosTexto = ""
            btnSave.Enabled = True
            Exit Sub
        Else
            ' A zero price needs confirmation. The question differs depending on whether a product
            ' code is present, and answering No returns to the dialog with nothing written.
            If Trim(sProduct.Text) = "" And sUnit.Text = 0 Then
                j = MsgBox("Sem código de produto e preço zero?", MsgBoxStyle.YesNo, Dranovik1.mSystemName)
                If j = MsgBoxResult.No Then
                    btnSave.Enabled = True
                    Exit Sub
                End If
            ElseIf sUnit.Text = 0 Then
                j = MsgBox("Preço unitário igual a zero ?!", MsgBoxStyle.YesNo, Dranovik1.mSystemName)
                If j = MsgBoxResult.No Then
                    btnSave.Enabled = True
                    Exit Sub
                End If
            End If
        End If

        ' Opens PCFMOV for writing, appends a blank record and locks it by record number. The
        ' fields are then filled, and the record is committed, unlocked and closed. A_TYPE "1"
        ' together with A_NUMBER places the record among the document lines that Load scans for
        ' line numbers.
        DranovikX.XUSE(Dranovik1.fPCFMOV, "RW")
        Apollo.ApolloAPI.sx_AppendBlank()
        Apollo.ApolloAPI.sx_Rlock(Apollo.ApolloAPI.sx_RecNo())
        Apollo.ApolloAPI.sx_PutString("A_TYPE", "1")
        Apollo.ApolloAPI.sx_PutString("A_DOC_TP", Dranovik1.mDocTp)
        Apollo.ApolloAPI.sx_PutString("A_NUMBER", Dranovik1.mNumber)
        Apollo.ApolloAPI.sx_PutString("A_CLIENT", Dranovik1.mForCode)
        Apollo.ApolloAPI.sx_PutString("A_PRODUCT", sProduct.Text)
        Apollo.ApolloAPI.sx_PutString("A_DESC_1", sDesc1.Text)
        Apollo.ApolloAPI.sx_PutString("A_DESC_2", sDesc2.Text)
        Apollo.ApolloAPI.sx_PutString("A_DESC_3", sDesc3.Text)
        Apollo.ApolloAPI.sx_PutString("A_DESC_4", sDesc4.Text)
        Apollo.ApolloAPI.sx_PutDouble("A_QUANT", CType(sQuant.Text, Double))
        Apollo.ApolloAPI.sx_PutString("A_UN", sUn.EditText)
        Apollo.ApolloAPI.sx_PutString("A_KM", Space(1))
        Apollo.ApolloAPI.sx_PutDouble("A_UNIT", CType(sUnit.Text, Double))
        Apollo.ApolloAPI.sx_PutDouble("A_DESCT", sDesct1.Text)
        Apollo.ApolloAPI.sx_PutDouble("A_DESCT2", sDesct2.Text)
        Apollo.ApolloAPI.sx_PutDouble("A_DESCT3", sDesct3.Text)
        Apollo.ApolloAPI.sx_PutDouble("A_DESCT4", sDesct4.Text)
        Apollo.ApolloAPI.sx_PutDouble("A_IVA", sTaxaIva.EditText)
        Apollo.ApolloAPI.sx_PutString("A_IVA_TP", mIvaTp)
        ' Both dates come from the header's invoice date, not from the current date.
        Apollo.ApolloAPI.sx_PutDateString("A_DATE", mInvDt)
        Apollo.ApolloAPI.sx_PutDateString("A_DATE_DOC", mInvDt)
        Apollo.ApolloAPI.sx_PutString("A_MOEDA", Dranovik1.mMoeda)
        Apollo.ApolloAPI.sx_PutDouble("A_CAMBIO", Dranovik1.mCambio)
        Apollo.ApolloAPI.sx_PutString("A_TAXA", "C")
        Apollo.ApolloAPI.sx_PutInteger("A_ROUND", Dranovik1.mDec)
        Apollo.ApolloAPI.sx_PutString("A_STATUS", "C")
        Apollo.ApolloAPI.sx_PutString("A_LOC", sArm.EditText)
        Apollo.ApolloAPI.sx_PutString("A_LINHA", sLinha.Text)
        Apollo.ApolloAPI.sx_PutString("A_STOCK_TP", Dranovik1.mStockTp)
        Apollo.ApolloAPI.sx_PutString("A_REGION", mRegion)
        Apollo.ApolloAPI.sx_PutString("A_DEPT", mDept)
        Apollo.ApolloAPI.sx_PutString("A_CLASS", Dranovik1.mCliClass)
        Apollo.ApolloAPI.sx_PutString("A_CONTRIB", mForSin)
        Apollo.ApolloAPI.sx_PutString("A_CABO", mCabo)
        ' A_BOBINE is filled only when the second description starts with "BOB/" or "ROL/", and
        ' keeps its first 20 characters.
        If Mid(sDesc2.Text, 1, 4) = "BOB/" Or Mid(sDesc2.Text, 1, 4) = "ROL/" Then
            Apollo.ApolloAPI.sx_PutString("A_BOBINE", Mid(sDesc2.Text, 1, 20))
        End If
        Apollo.ApolloAPI.sx_Commit()
        Apollo.ApolloAPI.sx_Unlock(Apollo.ApolloAPI.sx_RecNo())
        Apollo.ApolloAPI.sx_Close()

        ' Dranovik1.mQuant takes the saved quantity before the stock update, which receives it as
        ' its quantity argument.
        Dim mProd, mArm
        mProd = Trim(sProduct.Text)
        mArm = sArm.EditText
        Dranovik1.mQuant = CType(sQuant.Text, Double)
        ' Stock moves only for documents with stock type "S" and only for lines with a product
        ' code. This runs after the line is committed. A purchase brings the goods in (xUpdatePro's
        ' incoming type "0"); a supplier's credit note takes them out ("3").
        If Dranovik1.mStockTp = "S" And Trim(sProduct.Text) <> "" Then
            Dranovik1.xUpdatePro("Add", mProd, IIf(Dranovik1.mType = "C", "3", "0"), Dranovik1.mQuant, mArm, mInvDt, 0, "")
        End If

        ' Runs after the line has been committed and any stock movement recorded;
        ' Dranovik3.xDistribuiCustos follows it.
        Dranovik1.xCalcDocForn(Dranovik1.mNumber)
        Dranovik3.xDistribuiCustos()

        ' The shared filter mode is cleared before the dialog is disposed, as in btnCancel_Click.
        Dranovik1.mFilter = ""
        Dispose()
    End Sub
End Class
