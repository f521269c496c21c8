' Prepares an order-line entry form. The load handler reads the order header at record mPointer1
' and the client's class and credit limits, then fills the pick lists for units, packaging, cut
' and VAT rate, works out the next line number and defines the product table DT1 and the bobbin
' table DT2. xShowProducts fills DT1 with the products whose key starts with the text in sProduct,
' using the search order named by mFilter. Each table is opened with XUSE, read with sx_ calls and
' closed with sx_Close before the next one is opened. Cancel calls Lasernet1.xCalcEncCli for
' mNumber, clears mAlreadyAsked and mFilter, and disposes the form.
Imports System.Math

Imports VB = Microsoft.VisualBasic
Imports Apollo.ApolloAPI
Imports System.Windows.Forms
Imports Infragistics
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports GARTAREL.Lasernet1
Imports GARTAREL.Lasernet4

Partial Public Class PCFL24
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads and sets the module variables (mNumber, mCliCode, mLinha and
    ''' others) that the rest of the form reads.
    ''' </summary>
    Private Sub PCFL24_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Dim f As Integer
        Dim mArea As Object
        Dim mArray(4) As String
        Dim mIvaA(0 To 3) As String

        xSetTooltips()

        'Le o cab do ORC
        XUSE(fPCFECL, "SHARE")
        ' mPointer1 is not assigned here, so it must already hold the header record's position
        ' when the form loads.
        sx_Go(mPointer1)
        mNumber = sx_GetString("E_NUMBER")
        mCliCode = sx_GetString("E_CLIENT")
        mEncDt = xx_GetDateString("E_DATE")
        mPrazo = sx_GetInteger("E_PRAZO")
        mPrevDt = xx_GetDateString("E_PREVISTA")
        mControl = sx_GetString("E_CONTROL")
        mVend = sx_GetString("E_VEND")
        mAutoriza = sx_GetString("E_AUTORIZA")
        mStatus = sx_GetString("E_STATUS")
        mMoeda = sx_GetString("E_MOEDA")
        mCambio = sx_GetDouble("E_CAMBIO")
        mTaxa = sx_GetString("E_TAXA")
        mRound = sx_GetInteger("E_ROUND")
        mEncNum = sx_GetString("E_ENCNUM")
        mLocalx = sx_GetString("E_LOCAL")
        sx_Close()

        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mCliCode)
        ' A sx_Eof() of 0 after the seek means the client was found. If it was not, the class
        ' becomes two spaces and all four credit limits become zero.
        If sx_Eof() = 0 Then
            mCliClass = sx_GetString("C_CLASS")
            mPlafond = sx_GetDouble("C_PLAFOND")
            mPlafInt = sx_GetDouble("C_PLAF_INT")
            mPlafond2 = sx_GetDouble("C_PLAFOND2")
            mPlafInt2 = sx_GetDouble("C_PLAF_IN2")
        Else
            mCliClass = Space(2)
            mPlafond = 0
            mPlafInt = 0
            mPlafond2 = 0
            mPlafInt2 = 0
        End If
        sx_Close()

        sPrevista.Text = mPrevDt

        'Carrega as Unidades
        sUn.AllHeaderCaptions = "Unidades"
        sUn.MaxVisible = 5
        ' mArray is reused for each list. The loop below loads indices 0 to 4, and the blank entry
        ' at index 0 becomes the default.
        mArray(0) = "   "
        mArray(1) = "Mts"
        mArray(2) = "Km "
        mArray(3) = "Lts"
        mArray(4) = "Hr "

        For f = 0 To 4
            sUn.AddRow()
            sUn.ItemText(f, 0) = mArray(f)
        Next

        sUn.EditText = mArray(0)

        'Carrega as Embalagens
        sEmbala.AllHeaderCaptions = "Embalagem"
        sEmbala.MaxVisible = 4
        ' Only indices 0 to 3 are loaded here, so the "Hr " left at index 4 by the units list is
        ' never shown.
        mArray(0) = "   "
        mArray(1) = "BOB"
        mArray(2) = "PEC"
        mArray(3) = "ROL"

        For f = 0 To 3
            sEmbala.AddRow()
            sEmbala.ItemText(f, 0) = mArray(f)
        Next

        sEmbala.EditText = mArray(0)

        'Carrega os cortes
        sCorte.AllHeaderCaptions = "Corte de"
        sCorte.MaxVisible = 4
        ' The loop below loads indices 0 to 9 of this array into sCorte.
        Dim mArrayt(0 To 10) As String
        mArrayt(0) = "   "
        mArrayt(1) = "B16"
        mArrayt(2) = "B14"
        mArrayt(3) = "B13"
        mArrayt(4) = "B12"
        mArrayt(5) = "B10"
        mArrayt(6) = "B08"
        mArrayt(7) = "B06"
        mArrayt(8) = "PEC"
        mArrayt(9) = "ROL"

        For f = 0 To 9
            sCorte.AddRow()
            sCorte.ItemText(f, 0) = mArrayt(f)
        Next

        sCorte.EditText = mArrayt(0)

        'Carrega os IVAS
        sTaxaIva.AllHeaderCaptions = "Taxas de IVA"
        sTaxaIva.MaxVisible = 4
        mIvaA(0) = "   "
        mIvaA(1) = "   "
        mIvaA(2) = "   "
        mIvaA(3) = "   "

        ' The rates are assigned to a String array, so they are stored as text. Portugal defaults
        ' to its highest rate (index 3), Spain and MAD default to index 2, and any other country
        ' gets four zeros.
        If mUserCountry = "POR" Then
            ' The order date is compared with two change dates: the start is inclusive and the end
            ' exclusive. An order dated between them gets 0/6/13/21, and any other date gets
            ' 0/6/13/23.
            If CDate(mEncDt) >= mIva6Changed And CDate(mEncDt) < mIva7Changed Then
                mIvaA(0) = 0
                mIvaA(1) = 6
                mIvaA(2) = 13
                mIvaA(3) = 21
            Else
                mIvaA(0) = 0
                mIvaA(1) = 6
                mIvaA(2) = 13
                mIvaA(3) = 23
            End If
            ' EditText is set here, before the rows are added at the loop below.
            sTaxaIva.EditText = mIvaA(3)
        ElseIf mUserCountry = "SPA" Then

            mIvaA(0) = 0
            mIvaA(1) = 7
            mIvaA(2) = 16
            mIvaA(3) = 20
            sTaxaIva.EditText = mIvaA(2)

        ElseIf mUserCountry = "MAD" Then
            mIvaA(0) = 0
            mIvaA(1) = 5
            mIvaA(2) = 13
            ' MAD has only three real rates, so index 3 repeats 0.
            mIvaA(3) = 0
            sTaxaIva.EditText = mIvaA(2)
        Else
            mIvaA(0) = 0
            mIvaA(1) = 0
            mIvaA(2) = 0
            mIvaA(3) = 0
            sTaxaIva.EditText = mIvaA(0)
        End If

        For f = 0 To 3
            sTaxaIva.AddRow()
            sTaxaIva.ItemText(f, 0) = mIvaA(f)
        Next

        'Encontra a próxima linha
        mLinha = Space(3)

        ' Scans every item line of this order in PCFICLA order and keeps the last I_LINHA that is
        ' neither blank nor "999".
        XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICLA"))
        sx_Seek(mNumber)
        ' The loop stops at the first record belonging to another order, or at end of file.
        Do While sx_GetString("I_NUMBER") = mNumber And Not sx_Eof()
            If Trim(sx_GetString("I_LINHA")) <> "" And sx_GetString("I_LINHA") <> "999" Then
                mLinha = sx_GetString("I_LINHA")
            End If
            sx_Skip(1)
        Loop
        sx_Close()

        ' If no line exists, numbering starts at "002". Otherwise 1002 is added and the leading
        ' digit dropped, which steps by two and keeps three digits: "007" gives 1009, which
        ' becomes "009".
        If mLinha = Space(3) Then
            mLinha = "002"
        Else
            mLinha = CStr(CInt(mLinha) + 1002).Substring(1, 3)
        End If
        sLinha.Text = mLinha

        'Monta a grelha de produtos
        'Definicao da estrutura de dados
        Dim prodCol As DataColumn = New DataColumn("Produto", GetType(String))
        prodCol.MaxLength = 16
        DT1.Columns.Add(prodCol)
        prodCol = New DataColumn("Nome", GetType(String))
        prodCol.MaxLength = 35
        DT1.Columns.Add(prodCol)
        prodCol = New DataColumn("Stock", GetType(Double))
        DT1.Columns.Add(prodCol)
        prodCol = New DataColumn("Preço1", GetType(Double))
        DT1.Columns.Add(prodCol)
        prodCol = New DataColumn("Preço2", GetType(Double))
        DT1.Columns.Add(prodCol)
        prodCol = New DataColumn("Preço3", GetType(Double))
        DT1.Columns.Add(prodCol)
        prodCol = New DataColumn("Preço4", GetType(Double))
        DT1.Columns.Add(prodCol)
        prodCol = New DataColumn("Preço5", GetType(Double))
        DT1.Columns.Add(prodCol)
        prodCol = New DataColumn("Preço6", GetType(Double))
        DT1.Columns.Add(prodCol)
        ' Recno holds the sx_RecNo of each product and is hidden in the grid.
        prodCol = New DataColumn("Recno", GetType(Integer))
        DT1.Columns.Add(prodCol)

        'Layout do Grelha de produtos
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

        ' When mDec is 5, the six price columns show five decimals. Any other value gives two.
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

        'Grelha de Bobines
        DT2.Columns.Add("Res")
        DT2.Columns.Add("Matricula")
        DT2.Columns.Add("Local")
        DT2.Columns.Add("Inicial")
        DT2.Columns.Add("Cortes")
        DT2.Columns.Add("Actual")
        DT2.Columns.Add("Data")
        DT2.Columns.Add("Forn")
        DT2.Columns.Add("Pas")
        DT2.Columns.Add("Tip")
        DT2.Columns.Add("Recno")

        mProdButton = "off"

        'Desactiva Campos da Linha
        sDesc1.Enabled = False
        sDesc2.Enabled = False
        sDesc3.Enabled = False
        sDesc4.Enabled = False

        sQuant.Enabled = False
        sUn.Enabled = False
        sEmbala.Enabled = False
        sCorte.Enabled = False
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

        ' Verifica se o documento é material
        If Trim(mBobId) = "" Then
            NicePanel2.Height = 688
            Grid1.Height = 648
            NicePanel3.Hide()
        End If

        'LIMPA DESCONTOS DA ULTIMA ENTRADA
        mDesct1 = 0
        mDesct2 = 0
        mDesct3 = 0
        mDesct4 = 0
        mIvaTp = "+"

        ' For this one mContrib value, sKm starts checked.
        If Trim(mContrib) = "502884347" Then
            sKm.Checked = True
        End If

        ' Regional detection is turned off so that the symbols set below take effect. The grouping
        ' symbol is first set to "~" and then replaced by mDecSep. The number of decimals follows
        ' mDec.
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

        Me.Focus()

        NicePanel1.Focus()
        sProduct.SetFocus()

        'Devido a um Bug no powerEdit para se poder usar o controlo é necessário 'activar' a combo escolhendo uma opção por SendKeys
        SendKeys.Send(Chr(9))
        SendKeys.Send(Chr(9))

    End Sub

    ''' <summary>
    ''' Runs on every activation, not only the first, so the focus move and the two Tab keystrokes
    ''' are repeated each time the form comes back to the front.
    ''' </summary>
    Private Sub PCFL24_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated

        NicePanel1.Focus()
        sProduct.SetFocus()
        'Devido a um Bug no powerEdit para se poder usar o controlo é necessário 'activar' a combo escolhendo uma opção por SendKeys
        SendKeys.Send(Chr(9))
        SendKeys.Send(Chr(9))

    End Sub

    Private Sub cmdReturn_ClickEvent(sender As System.Object, e As System.EventArgs)

        ' Clears mFilter before the form is disposed.
        mFilter = ""

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Rebuilds DT1 with a prefix search: it seeks the trimmed sProduct text, then adds records
    ''' while the first mLen characters of the key field equal that text. Typing "AB" with mFilter
    ''' "Fam" lists each product whose code starts with "AB" in PCFPRO1 order.
    ''' </summary>
    Function xShowProducts()

        Dim mLen As Object
        Dim mSrcProd As Object
        Dim lRecno As Object
        Dim mArea As Object
        Dim prodRow As DataRow

        DT1.Clear()

        XUSE(fPCFPRO, "SHARE")

        ' "Fam" searches by P_PRODUCT (PCFPRO1), "Gen" by P_REF_GEN (PCFPRO4) and "Nom" by P_NAME
        ' (PCFPRO2). The same field must be compared in both Select blocks below.
        Select Case mFilter
            Case Is = "Fam"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case Is = "Gen"
                sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case Is = "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select

        sx_Seek(Trim(sProduct.Text))
        mLen = Len(Trim(sProduct.Text))

        Select Case mFilter
            Case Is = "Fam"
                mSrcProd = Mid(sx_GetString("P_PRODUCT"), 1, mLen)
            Case Is = "Gen"
                mSrcProd = Mid(sx_GetString("P_REF_GEN"), 1, mLen)
            Case Is = "Nom"
                mSrcProd = Mid(sx_GetString("P_NAME"), 1, mLen)
        End Select

        Do While mSrcProd = Trim(sProduct.Text) And Not sx_Eof()

            prodRow = DT1.NewRow

            lRecno = sx_RecNo
            mArea = sx_GetString("P_PRODUCT")
            mArea = sx_GetString("P_NAME")
            mArea = sx_GetDouble("P_VEN1E")

            prodRow("Produto") = sx_GetString("P_PRODUCT")
            prodRow("Nome") = sx_GetString("P_NAME")
            ' Stock shown is the sum of P_STK_INI and P_STK_QUA.
            prodRow("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            prodRow("Preço1") = sx_GetDouble("P_VEN1E")
            prodRow("Preço2") = sx_GetDouble("P_VEN2E")
            prodRow("Preço3") = sx_GetDouble("P_VEN3E")
            prodRow("Preço4") = sx_GetDouble("P_VEN4E")
            prodRow("Preço5") = sx_GetDouble("P_VEN5E")
            prodRow("Preço6") = sx_GetDouble("P_VEN6E")
            prodRow("Recno") = lRecno
            DT1.Rows.Add(prodRow)

            sx_Skip(1)

            ' The key is only read again when not at end of file. At end of file the loop
            ' condition ends the search.
            If Not sx_Eof() Then
                Select Case mFilter
                    Case Is = "Fam"
                        mSrcProd = Mid(sx_GetString("P_PRODUCT"), 1, mLen)
                    Case Is = "Gen"
                        mSrcProd = Mid(sx_GetString("P_REF_GEN"), 1, mLen)
                    Case Is = "Nom"
                        mSrcProd = Mid(sx_GetString("P_NAME"), 1, mLen)
                End Select
            End If

        Loop

        sx_Close()

        ' Binding happens after the loop, so the grid shows the complete result. The first row, if
        ' any, becomes active and selected, ready for keyboard selection.
        Grid1.DataSource = DT1
        Grid1.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue
        Grid1.Focus()

        If Grid1.Rows.Count > 0 Then
            Grid1.ActiveRow = Grid1.Rows(0)
            Grid1.Rows(0).Selected() = True
        End If

    End Function

    ''' <summary>
    ''' Calls Lasernet1.xCalcEncCli for the current order before the form is disposed, then clears
    ''' mAlreadyAsked and mFilter.
    ''' </summary>
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click

        'Actualiza Encomendas
        Lasernet1.xCalcEncCli(mNumber)

        mAlreadyAsked = False

        mFilter = ""

        Me.Dispose()

    End Sub

End Class
