' Loads a product into one item line on the PCFL24 form, either from a code typed into sProduct or
' from a row double-clicked in Grid1. The product is read from the fPCFPRO table, and its prices,
' VAT rate, cost and warning are copied into class fields and form boxes. The fPCFECO table is
' then scanned for an ecovalor in effect before mEncDt, client discounts are applied through
' xDescon, the line is recalculated with xCalcItem, and xUnProtect unlocks the item fields. Each
' table opened with XUSE is closed with sx_Close before the next one is opened or a message is
' shown. F10, F11 and F12 instead pass a search filter to xOpenProds.
Imports Apollo.ApolloAPI

Partial Public Class PCFL24
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts on the key pressed in sProduct. Keys other than F2, F3, F10, F11, F12, Enter and Tab do
    ''' nothing.
    ''' </summary>
    Private Sub sProduct_KeyDownEvent(sender As Object, e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sProduct.KeyDownEvent

        If e.keyCode = System.Windows.Forms.Keys.F2 Then
            ' Paste
            If System.Windows.Forms.Clipboard.GetDataObject().GetDataPresent(System.Windows.Forms.DataFormats.Text) Then
                ' Runs only when the clipboard holds text. The box is cleared first so the paste
                ' replaces its contents instead of inserting into them, and a Tab keystroke is
                ' then sent to move on.
                sProduct.Text = ""
                sProduct.Paste()
                SendKeys.Send(vbTab)
            End If
        ElseIf e.keyCode = System.Windows.Forms.Keys.F3 Then
            MsgBox("F3 detected ...")

        ElseIf e.keyCode = System.Windows.Forms.Keys.F10 Then
            ' F10, F11 and F12 each need some text in sProduct. Each stores a three-letter filter
            ' in mFilter before calling xOpenProds. The btnFam, btnNom and btnGen tooltips
            ' describe the same family, name and generic searches.
            If Trim(sProduct.Text) = "" Then
                MsgBox("Entre parte do Código de Produto")
                sProduct.Focus()
                Exit Sub
            End If
            mFilter = "Fam"
            xOpenProds(mFilter)

        ElseIf e.keyCode = System.Windows.Forms.Keys.F11 Then
            If Trim(sProduct.Text) = "" Then
                MsgBox("Entre parte do Nome")
                sProduct.Focus()
                Exit Sub
            End If
            mFilter = "Nom"
            xOpenProds(mFilter)

        ElseIf e.keyCode = System.Windows.Forms.Keys.F12 Then
            If Trim(sProduct.Text) = "" Then
                MsgBox("Entre o Código Genérico")
                sProduct.Focus()
                Exit Sub
            End If
            mFilter = "Gen"
            xOpenProds(mFilter)

        ElseIf e.keyCode = Keys.Enter Or e.keyCode = Keys.Tab Then

            ' A blank code is accepted as an item without a product. The fields are unlocked and
            ' entry moves to the first description without opening any table.
            If Trim(sProduct.Text) = "" Then
                MsgBox("Item sem código de produto")
                xUnProtect()
                sDesc1.Focus()
                Exit Sub
            End If
            XUSE(fPCFPRO, "SHARE")
            ' The trimmed code must be exactly mProdlen characters long. The table opened just
            ' above is closed before the message, so this exit does not leave it open.
            If Len(Trim(sProduct.Text)) <> mProdlen Then
                sx_Close()
                MsgBox("Código de Produto tem de ter " & mProdlen & " caracteres", vbExclamation)
                sProduct.Focus()
                Exit Sub

            End If
            sx_SetOrder(sx_TagArea("PCFPRO1"))
            sx_Seek(Trim(sProduct.Text))
            ' After the seek on tag PCFPRO1, the code treats sx_Eof() = 0 as a match. Products
            ' with status X are rejected, and focus stays on sProduct.
            If sx_Eof() = 0 Then
                If sx_GetString("P_STATUS") = "X" Then
                    sx_Close()
                    MsgBox("Produto na situação X - Não pode ser usado")
                    sProduct.Focus()
                    Exit Sub
                End If
                xUnProtect()
                ' The stored code goes into mProduct, and it later replaces the typed text in
                ' sProduct.
                mProduct = sx_GetString("P_PRODUCT")
                Dim xName = sx_GetString("P_NAME")
                mPmc = sx_GetDouble("P_EPMC")
                mTaxaIva = sx_GetDouble("P_IVA")
                mUnit = sx_GetDouble("P_VEN1E")
                mUnit2 = sx_GetDouble("P_VEN2E")
                mUnit3 = sx_GetDouble("P_VEN3E")
                mUnit4 = sx_GetDouble("P_VEN4E")
                mUnit5 = sx_GetDouble("P_VEN5E")
                mUnit6 = sx_GetDouble("P_VEN6E")
                Dim xcabo = sx_GetString("P_CABO")
                Dim xWarn = sx_GetString("P_WARN")
                mDesctCd = sx_GetString("P_DESCT_CD")

                ' P_ECOVALOR is the starting value, and the fPCFECO scan below may replace it.
                mEcovalorUnit = sx_GetDouble("P_ECOVALOR")
                sx_Close()
                XUSE(fPCFECO, "SHARE")
                sx_SetOrder(sx_TagArea("PCFECO1"))
                sx_Seek(Mid(mProduct, 1, 12))
                ' The scan seeks the first 12 characters of the code and overwrites mEcovalorUnit
                ' on each row while E_FROM is earlier than mEncDt. For example, with rows A, B and
                ' C where only C starts on or after mEncDt, A and then B are taken and the loop
                ' stops at C, so B's value remains. If the first row already fails the date test,
                ' P_ECOVALOR stays.
                Do While sx_GetString("E_PRODUCT") = Mid(mProduct, 1, 12) And DTOS(mEncDt) > DTOS(xx_GetDateString("E_FROM")) And
                        sx_Eof() = 0
                    mEcovalorUnit = sx_GetDouble("E_ECOVALOR")
                    sx_Skip(1)
                Loop

                sx_Close()
                ' Only a positive ecovalor writes to sDesc2. A zero value leaves sDesc2 as it was.
                If mEcovalorUnit > 0 Then
                    sDesc2.Text = "Ecovalor: " & Format(mEcovalorUnit, "###.###") & " Euros/unidade"
                End If
                P1.Text = mUnit
                P2.Text = mUnit2
                P3.Text = mUnit3
                P4.Text = mUnit4
                P5.Text = mUnit5
                P6.Text = mUnit6

                ' This call runs before mDesct1 to mDesct4 are copied into the four discount
                ' boxes.
                xDescon("C", mCliCode, mProduct)
                sProduct.Text = mProduct
                sDesc1.Text = xName
                sUnit.Text = mUnit
                sDesct1.Text = mDesct1
                sDesct2.Text = mDesct2
                sDesct3.Text = mDesct3
                sDesct4.Text = mDesct4
                sCusto.Text = mPmc
                sTaxaIva.EditText = mTaxaIva
                ' CDbl throws if any of these boxes holds non-numeric text. mLiq starts as
                ' quantity times list price, for example 3 × 4.50 = 13.50.
                mLiq = CDbl(sQuant.Text) * mUnit
                xCalcItem(CDbl(sQuant.Text), CDbl(sUnit.Text), CDbl(sDesct1.Text), CDbl(sDesct2.Text), CDbl(sDesct3.Text), CDbl(sDesct4.Text), mIvaTp, CDbl(sTaxaIva.EditText), mMoeda, mCambio)

                ' When mDec is 5, the discounted unit price is shown with five decimals. Any other
                ' value gives two decimals.
                If mDec = 5 Then
                    sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
                Else
                    sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
                End If
                ' When mContrib equals this fixed value, sKm is ticked. Otherwise sKm is left
                ' unchanged rather than cleared.
                If mContrib = "502884347" Then
                    sKm.Checked = True
                End If
                ' This records the list price exactly as it was loaded from the product.
                xOriginalUnit = mUnit
                xUnProtect()
                ' Focus passes through NicePanel1 and lands on sQuant. If the product has a
                ' warning, focus moves on to sDesc4 after the message.
                NicePanel1.Focus()
                sQuant.Focus()
                If Trim(xWarn) <> "" Then
                    MsgBox(xWarn)
                    sDesc4.Focus()
                End If
                Exit Sub
            Else
                ' The table is closed before the not-found message, and focus returns to sProduct.
                sx_Close()
                MsgBox("Produto não existe")
                sProduct.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the product of the double-clicked row. It does nothing when no row is active.
    ''' </summary>
    Private Sub Grid1_DoubleClick(sender As Object, e As System.EventArgs) Handles Grid1.DoubleClick
        If Grid1.ActiveRow Is Nothing Then Exit Sub
        Dim mRow = Grid1.ActiveRow.Index

        sProduct.Text = Grid1.Rows(mRow).Cells("Produto").Text
        ' The Recno cell gives the record position, so sx_Go jumps straight to the row without a
        ' seek. This path has no length check and no status X check.
        Dim mRec = Grid1.Rows(mRow).Cells("Recno").Text
        XUSE(fPCFPRO, "SHARE")
        sx_Go(CInt(mRec))
        mProduct = sx_GetString("P_PRODUCT")
        Dim xName = sx_GetString("P_NAME")
        mPmc = sx_GetDouble("P_EPMC")
        mTaxaIva = sx_GetDouble("P_IVA")
        mUnit = sx_GetDouble("P_VEN1E")
        mUnit2 = sx_GetDouble("P_VEN2E")
        mUnit3 = sx_GetDouble("P_VEN3E")
        mUnit4 = sx_GetDouble("P_VEN4E")
        mUnit5 = sx_GetDouble("P_VEN5E")
        mUnit6 = sx_GetDouble("P_VEN6E")
        Dim xcabo = sx_GetString("P_CABO")
        Dim xWarn = sx_GetString("P_WARN")
        mDesctCd = sx_GetString("P_DESCT_CD")
        mEcovalorUnit = sx_GetDouble("P_ECOVALOR")
        sx_Close()
        XUSE(fPCFECO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFECO1"))
        sx_Seek(Mid(mProduct, 1, 12))
        ' This is the same ecovalor scan as in the key handler: the last matching row dated before
        ' mEncDt wins.
        Do While sx_GetString("E_PRODUCT") = Mid(mProduct, 1, 12) And DTOS(mEncDt) > DTOS(xx_GetDateString("E_FROM")) And
                sx_Eof() = 0
            mEcovalorUnit = sx_GetDouble("E_ECOVALOR")
            sx_Skip(1)
        Loop

        sx_Close()
        If mEcovalorUnit > 0 Then
            sDesc2.Text = "Ecovalor: " & Format(mEcovalorUnit, "###.###") & " Euros/unidade"
        End If
        P1.Text = mUnit
        P2.Text = mUnit2
        P3.Text = mUnit3
        P4.Text = mUnit4
        P5.Text = mUnit5
        P6.Text = mUnit6

        xDescon("C", mCliCode, mProduct)
        sProduct.Text = mProduct
        sDesc1.Text = xName
        sUnit.Text = mUnit
        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4
        sCusto.Text = mPmc
        sTaxaIva.EditText = mTaxaIva
        mLiq = CDbl(sQuant.Text) * mUnit

        If mContrib = "502884347" Then
            sKm.Checked = True
        End If
        xCalcItem(CDbl(sQuant.Text), CDbl(sUnit.Text), CDbl(sDesct1.Text), CDbl(sDesct2.Text), CDbl(sDesct3.Text), CDbl(sDesct4.Text), mIvaTp, CDbl(sTaxaIva.EditText), mMoeda, mCambio)
        Dim mTmp = mValComIva
        ' Unlike the key path, this path also fills the summary boxes. For example, with quantity
        ' 2, price 10 and cost 7, sSemDesc shows 20. If mLiq is 18 after xCalcItem, sDesconto
        ' shows 2 and sLucro shows 18 − 14 = 4.
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format(CDbl(sQuant.Text) * CDbl(sUnit.Text), "###,##0.00")
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")
        sLucro.Text = Format(CDbl(sComDesc.Text) - (CDbl(sCusto.Text) * CDbl(sQuant.Text)), "###,##0.00")
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
        End If
        ' xCalcDescontos runs only on this path, after the summary boxes are filled.
        xCalcDescontos()
        xOriginalUnit = mUnit
        xUnProtect()
        NicePanel1.Focus()
        sQuant.Focus()
        If Trim(xWarn) <> "" Then
            MsgBox(xWarn)
            sDesc4.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Locks sProduct and unlocks the item's description, quantity, price, discount, VAT, date and
    ''' notes fields. Once loaded, the product code cannot be edited, but the rest of the line can.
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
        sCorte.Enabled = True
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

    End Function

    ''' <summary>
    ''' Attaches Portuguese help texts to the product box, the search buttons, each item field, the
    ''' save, recalculate and cancel buttons, and the grid.
    ''' </summary>
    Function xSetTooltips()

        Dim z1 As String = "Entre o código de produto ou deixe em branco
para um produto sem código. No futuro este campo irá
aceitar um código de barras ou uma referência
de fornecedor"
        Dim z2 As String = "Entre a parte inicial de um código de produto
e depois use este botão para visuslizar uma
lista de produtos para essa família"


        Dim z3 As String = "Entre a parte inicial do nome de um produto
e depois use este botão para visuslizar uma
lista de produtos que começam com esse
conjunto de caracteres"

        Dim z4 As String = "Entre a referência genérica de um produto
e depois use este botão para visuslizar uma
lista de produtos dessa Referência Genérica"


        Dim z5 As String = "O nome do produto"

        Dim z6 As String = "Continuação do nome ou o código da bobine
de onde se pretende fazer o corte (no
caso de um produto tipo cabo)"

        Dim z7 As String = "Mais informação sobre o produto ou o local onde se encontra
localizada a bobine de onde se pretende fazer o corte (no
caso de um produto tipo cabo)"


        Dim z8 As String = "Mais informação sobre o produto"

        Dim z9 As String = "Quantidade. Tem de ser maior ou igual a zero"

        Dim z10 As String = "O preço por unidade, sem descontos"

        Dim z11 As String = "% de desconto 1"
        Dim z12 As String = "% de desconto 2"
        Dim z13 As String = "% de desconto 3"
        Dim z14 As String = "% de desconto 4"
        Dim z15 As String = "Taxa de IVA a adicionar ao preço do produto"
        Dim z16 As String = "Data prevista para entrega deste produto"

        Dim z17 As String = "Campo opcional. Pode indicar Metros, Litros, Horas, etc."
        Dim z18 As String = "Preço unitário de custo (se for conhecido)"
        Dim z19 As String = "Anotações sobre este item da encomenda"

        Dim z20 As String = "Valida, Recalcula e faz Save deste item"
        Dim z21 As String = "Use este botão para recalcular o item sem fazer Save"
        Dim z22 As String = "Abandona sem guardar"

        ' This text explains that a product is picked by double-clicking the selector column of
        ' Grid1. That column is the one Grid1_DoubleClick reads.
        Dim z23 As String = "Faça duplo clique no selector de Produtos (coluna à
esquerda dos códigos de produto), para seleccionar
um dos produtos da lista. Faça duplo clique num
dos titulos para ordenar noutra sequência"


        ToolTip1.SetToolTip(sProduct, z1)
        ToolTip1.SetToolTip(btnFam, z2)
        ToolTip1.SetToolTip(btnNom, z3)
        ToolTip1.SetToolTip(btnGen, z4)
        ToolTip1.SetToolTip(sDesc1, z5)
        ToolTip1.SetToolTip(sDesc2, z6)
        ToolTip1.SetToolTip(sDesc3, z7)

        ToolTip1.SetToolTip(sDesc4, z8)
        ToolTip1.SetToolTip(sQuant, z9)
        ToolTip1.SetToolTip(sUnit, z10)
        ToolTip1.SetToolTip(sDesct1, z11)
        ToolTip1.SetToolTip(sDesct2, z12)
        ToolTip1.SetToolTip(sDesct3, z13)
        ToolTip1.SetToolTip(sDesct4, z14)
        ToolTip1.SetToolTip(sTaxaIva, z15)
        ToolTip1.SetToolTip(sPrevista, z16)
        ToolTip1.SetToolTip(sUn, z17)
        ToolTip1.SetToolTip(sCusto, z18)
        ToolTip1.SetToolTip(sNotes, z19)
        ToolTip1.SetToolTip(btnSave, z20)
        ToolTip1.SetToolTip(btnCalc, z21)
        ToolTip1.SetToolTip(btnCancel, z22)
        ToolTip1.SetToolTip(Grid1, z23)

    End Function


End Class
