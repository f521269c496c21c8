' Handles product lookup for an item line on the form. The user types into sProduct, and F10, F11
' or F12 call xOpenProds. That checks for a match in fPCFPRO under the chosen index tag before
' handing over to xShowProducts. Return or Tab looks up one exact code, and a double-click in
' Grid1 loads a product by record number. Both load paths fill the shared price fields, replace
' the eco-fee with any dated one from fPCFECO, call xDescon, copy all of it into the controls,
' unlock them through xUnProtect and move focus to sQuant. The sx_ calls take no table argument,
' so each XUSE is closed on every exit path before the next table is opened.
Imports VB = Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinStatusBar
Imports Infragistics.Win.UltraWinToolBars
Imports Infragistics.Excel
Imports System.Data.OleDb
Imports Microsoft.Office.Interop


Partial Public Class PCF122
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' mTypeSearch picks the index tag: "Fam" uses PCFPRO1, "Gen" uses PCFPRO4 and "Nom" uses
    ''' PCFPRO2. Any other value leaves the order untouched. This only proves that at least one key
    ''' starts at the typed text. The table is closed again before xShowProducts runs. The function
    ''' returns no value.
    ''' </summary>
    Public Function xOpenProds(ByVal mTypeSearch)
        If VB.Trim(sProduct.Text) = "" Then
            MsgBox("Necessário um código", MsgBoxStyle.Exclamation, mSystemName)
            sProduct.Focus()
            Exit Function
        End If

        ' The empty-text check runs before the table is opened, so that early exit needs no
        ' sx_Close.
        XUSE(fPCFPRO, "SHARE")

        Select Case mTypeSearch
            Case "Fam"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select
        sx_Seek(Trim(sProduct.Text))
        ' On no match, the table is closed before the message box, so it never stays open while
        ' the dialog waits.
        If sx_Eof() = True Then
            sx_Close()
            MsgBox("Não existem produtos para essa selecção", MsgBoxStyle.Exclamation, mSystemName)
            Exit Function
        End If
        sx_Close()


        xShowProducts()
    End Function
    'sProduct
    Private Sub sProduct_KeyDownEvent(ByVal sender As Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sProduct.KeyDownEvent
        ' d, g, h and i hold the four name lines and f the warning text. They are kept local until
        ' the record is accepted.
        Dim d, f, g, h, i

        ' F2 replaces the field with clipboard text and queues a Tab keystroke. If the Tab reaches
        ' sProduct, the Return/Tab branch below looks up the pasted code.
        If e.keyCode = VB.KeyCodeConstants.vbKeyF2 Then
            With Clipboard.GetDataObject()
                If .GetDataPresent(DataFormats.Text) Then
                    sProduct.Text = ""
                    sProduct.Paste()
                    SendKeys.Send(vbTab)
                    Exit Sub
                End If
            End With
        End If


        If e.keyCode = VB.KeyCodeConstants.vbKeyF3 Then
            MsgBox("F3 detected ...")
            Exit Sub
        End If

        ' F10, F11 and F12 store the search kind in mFilter before calling xOpenProds. Each one
        ' rejects empty text first with its own prompt.
        If e.keyCode = VB.KeyCodeConstants.vbKeyF10 Then
            If VB.Trim(sProduct.Text) = "" Then
                MsgBox("Entre parte do Código de Produto", MsgBoxStyle.Information, mSystemName)
                Exit Sub
            End If
            mFilter = "Fam"
            xOpenProds(mFilter)
            Exit Sub
        End If

        If e.keyCode = VB.KeyCodeConstants.vbKeyF11 Then
            If VB.Trim(sProduct.Text) = "" Then
                MsgBox("Entre parte do Nome", MsgBoxStyle.Information, mSystemName)
                Exit Sub
            End If
            mFilter = "Nom"
            xOpenProds(mFilter)
            Exit Sub
        End If

        If e.keyCode = VB.KeyCodeConstants.vbKeyF12 Then
            If VB.Trim(sProduct.Text) = "" Then
                MsgBox("Entre o Código Genérico", MsgBoxStyle.Information, mSystemName)
                Exit Sub
            End If

            mFilter = "Gen"
            xOpenProds(mFilter)
            Exit Sub
        End If

        ' An empty code is accepted as an item without a product. The fields are unlocked and the
        ' user goes straight to the description.
        If e.keyCode = VB.KeyCodeConstants.vbKeyReturn Or e.keyCode = VB.KeyCodeConstants.vbKeyTab Then
            If VB.Trim(sProduct.Text) = "" Then
                MsgBox("Item sem código de produto", MsgBoxStyle.Exclamation, mSystemName)
                xUnProtect()
                sDesc1.Focus()
                Exit Sub
            End If

            XUSE(fPCFPRO, "SHARE")

            ' The trimmed code must be exactly mProdlen characters, so partial codes are refused
            ' here and left to the F10 search. The table is already open at this point, so it is
            ' closed before returning.
            If Len(VB.Trim(sProduct.Text)) <> mProdlen Then
                sx_Close()
                MsgBox("Código de Produto tem de ter " & CStr(mProdlen) & " caracteres", MsgBoxStyle.Exclamation, mSystemName)
                Exit Sub
            End If
            sx_SetOrder(sx_TagArea("PCFPRO1"))
            sx_Seek(Trim(sProduct.Text))
            If sx_Eof() = False Then
                ' Products with status "X" are rejected before any shared field is overwritten, so
                ' the previous values stay as they were.
                If sx_GetString("P_STATUS") = "X" Then
                    sx_Close()
                    MsgBox("Produto na situação X - Não pode ser usado", MsgBoxStyle.Exclamation, mSystemName)
                    Exit Sub
                End If

                mProduct = sx_GetString("P_PRODUCT")
                d = sx_GetString("P_NAME")
                g = sx_GetString("P_NAME2")
                h = sx_GetString("P_NAME3")
                i = sx_GetString("P_NAME4")
                mPmc = sx_GetDouble("P_EPMC")
                mTaxaIva = sx_GetDouble("P_IVA")
                mUnit = sx_GetDouble("P_VEN1E")
                mUnit2 = sx_GetDouble("P_VEN2E")
                mUnit3 = sx_GetDouble("P_VEN3E")
                mUnit4 = sx_GetDouble("P_VEN4E")
                mUnit5 = sx_GetDouble("P_VEN5E")
                mUnit6 = sx_GetDouble("P_VEN6E")
                mCabo = sx_GetString("P_CABO")
                f = sx_GetString("P_WARN")
                mDesctCd = sx_GetString("P_DESCT_CD")
                ' The product's own P_ECOVALOR is the fallback. The dated lookup below replaces it
                ' only if a matching entry exists.
                mEcovalorUnit = sx_GetDouble("P_ECOVALOR")
                sx_Close()

                XUSE(fPCFECO, "SHARE")

                sx_SetOrder(sx_TagArea("PCFECO1"))
                ' The eco-fee table is keyed on the first 12 characters of the product code.
                sx_Seek(Mid(mProduct, 1, 12))
                ' The loop walks entries for this product in PCFECO1 order, as long as their
                ' E_FROM is on or before mInvDt, and keeps the last fee read. Example: entries
                ' from dates A < B < C with an invoice between B and C. A is read, then B, and the
                ' loop stops at C, so B's fee is used. Both dates are compared through DTOS.
                Do While sx_GetString("E_PRODUCT") = Mid(mProduct, 1, 12) And DTOS(mInvDt) >= DTOS(xx_GetDateString("E_FROM")) And sx_Eof() = False
                    mEcovalorUnit = sx_GetDouble("E_ECOVALOR")
                    sx_Skip(1)
                Loop
                sx_Close()

                ' mDesct1 to mDesct4, copied into the discount fields below, are read right after
                ' this call for client mCliCode and this product.
                xDescon("C", mCliCode, mProduct)

                ' Before mEcoDt, the eco-fee is only shown as text in sDesc2 and is not added to
                ' the price.
                If mInvDt < mEcoDt Then
                    If mEcovalorUnit > 0 Then
                        sDesc2.Text = "Ecovalor: " & Format(CDbl(mEcovalorUnit), "###.###") & " Euros/unidade"
                    End If
                End If

                sProduct.Text = mProduct
                sDesc1.Text = d

                ' This runs after the eco-fee text, so when mType is "F" and mContrib matches this
                ' value, sDesc2 shows the second name line instead.
                If mType = "F" And Trim(mContrib) = "501330704" Then
                    sDesc2.Text = g
                    sDesc3.Text = h
                    sDesc4.Text = i
                End If
                ' From mEcoDt on, the eco-fee is added to the displayed unit price. Example: mUnit
                ' 10 and mEcovalorUnit 0.5 show 10.5. Before that date, 10 is shown.
                If CDate(mInvDt) >= mEcoDt Then
                    sUnit.Text = mUnit + mEcovalorUnit
                Else
                    sUnit.Text = mUnit
                End If
                sDesct1.Text = mDesct1
                sDesct2.Text = mDesct2
                sDesct3.Text = mDesct3
                sDesct4.Text = mDesct4
                sCusto.Text = mPmc
                sTaxaIva.EditText = mTaxaIva
                ' A product entered by its code starts at a quantity of 1, as one chosen from the list.
                ' mLiq uses mUnit, without the eco-fee.
                sQuant.Text = 1
                mLiq = CDbl(sQuant.Text) * mUnit

                ' Cable products ("S") reveal the packaging and km controls. Nothing here hides
                ' them again for a later product.
                If mCabo = "S" Then
                    lblEmbala.Visible = True
                    sEmbala.Visible = True
                    sKm.Visible = True
                End If

                ' xOriginalUnit keeps the base sale price, without the eco-fee.
                xOriginalUnit = mUnit

                ' The product's warning text is shown only after all fields are filled.
                If Trim(f) <> "" Then
                    MsgBox(f, MsgBoxStyle.Information, mSystemName)
                End If
                xUnProtect()

                NicePanel1.Focus()
                sQuant.Focus()
            Else
                sx_Close()
                MsgBox("Produto não existe", MsgBoxStyle.Exclamation, mSystemName)
                sProduct.Focus()
            End If
        End If
    End Sub
    'Grid1
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles Grid1.DoubleClick
        Dim d, f, g
        Dim h As String

        ' A double-click with no active row does nothing.
        If Grid1.ActiveRow Is Nothing Then Exit Sub

        d = Grid1.ActiveRow.Index
        sProduct.Text = Grid1.Rows(d).Cells("Produto").Text
        ' The Recno cell holds the record number. sx_Go jumps straight to it, so no index order or
        ' seek is needed.
        h = Grid1.Rows(d).Cells("Recno").Text

        XUSE(fPCFPRO, "SHARE")

        ' Unlike the Return/Tab path, this path has no length check and no status "X" check. It
        ' also does not fill sDesc2 to sDesc4.
        sx_Go(h)
        mProduct = sx_GetString("P_PRODUCT")
        f = sx_GetString("P_NAME")
        mPmc = sx_GetDouble("P_EPMC")
        mTaxaIva = sx_GetDouble("P_IVA")
        mUnit = sx_GetDouble("P_VEN1E")
        mUnit2 = sx_GetDouble("P_VEN2E")
        mUnit3 = sx_GetDouble("P_VEN3E")
        mUnit4 = sx_GetDouble("P_VEN4E")
        mUnit5 = sx_GetDouble("P_VEN5E")
        mUnit6 = sx_GetDouble("P_VEN6E")
        mCabo = sx_GetString("P_CABO")
        g = sx_GetString("P_WARN")
        mDesctCd = sx_GetString("P_DESCT_CD")
        mEcovalorUnit = sx_GetDouble("P_ECOVALOR")
        sx_Close()

        XUSE(fPCFECO, "SHARE")

        sx_SetOrder(sx_TagArea("PCFECO1"))
        sx_Seek(Mid(mProduct, 1, 12))
        ' Same dated eco-fee scan as the Return/Tab path. The last entry that starts on or before
        ' mInvDt wins; otherwise P_ECOVALOR stays.
        Do While sx_GetString("E_PRODUCT") = Mid(mProduct, 1, 12) And DTOS(mInvDt) >= DTOS(xx_GetDateString("E_FROM")) And sx_Eof() = False
            mEcovalorUnit = sx_GetDouble("E_ECOVALOR")
            sx_Skip(1)
        Loop
        sx_Close()

        xDescon("C", mCliCode, mProduct)

        sProduct.Text = mProduct
        sDesc1.Text = f
        If CDate(mInvDt) >= mEcoDt Then
            sUnit.Text = mUnit + mEcovalorUnit
        Else
            sUnit.Text = mUnit
        End If
        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4
        sCusto.Text = mPmc
        sTaxaIva.EditText = mTaxaIva
        sQuant.Text = 1
        ' As on the Return/Tab path, the quantity starts at 1 and mLiq is based on mUnit.
        mLiq = CDbl(sQuant.Text) * mUnit

        If mCabo = "S" Then
            lblEmbala.Visible = True
            sEmbala.Visible = True
            sKm.Visible = True
        End If

        xOriginalUnit = mUnit

        If Trim(g) <> "" Then
            MsgBox(g, MsgBoxStyle.Information, mSystemName)
        End If
        xUnProtect()

        NicePanel1.Focus()
        sQuant.Focus()
    End Sub
    ''' <summary>
    ''' Fills Grid2 with the coil records from fPCFBOB for the product in the activated Grid1 row
    ''' and stores the first coil's Matricula in mMatricula.
    ''' </summary>
    Private Sub Grid1_AfterRowActivate(ByVal sender As Object, ByVal e As EventArgs) Handles Grid1.AfterRowActivate
        mSelectedProduct = Grid1.ActiveRow.Cells("Produto").Value
        ' DT2 is cleared first, so rows from the previously activated product do not pile up.
        DT2.Clear()

        XUSE(fPCFBOB, "SHARE")

        sx_SetOrder(sx_TagArea("PCFBOB3"))
        sx_Seek(mSelectedProduct)                   'SEEK

        ' The seek under PCFBOB3 lands on the first record for the product. The loop stops at the
        ' first record for another product or at end of file.
        Do While sx_GetString("B_PRODUCT") = mSelectedProduct And Not sx_Eof()
            ' Coils whose B_BOBINE contains "*" are left out of the list.
            If InStr(sx_GetString("B_BOBINE"), "*") <= 0 Then
                Dim zQtyIni As Double = sx_GetDouble("B_QTY_INI")
                Dim zCortes As Double = sx_GetDouble("B_CORTES")
                ' The remaining quantity is the initial quantity minus the cuts. Example: 500 -
                ' 120 = 380.
                Dim zActual As Double = zQtyIni - zCortes

                Dim aNovaLinha As DataRow = DT2.NewRow
                aNovaLinha("Tip") = sx_GetString("B_TYPE")
                aNovaLinha("Matricula") = sx_GetString("B_BOBINE")
                aNovaLinha("Data") = xx_GetDateString("B_DATE")
                aNovaLinha("Local") = sx_GetString("B_LOCAL")
                aNovaLinha("Forn") = sx_GetString("B_FORN")
                aNovaLinha("Pas") = sx_GetString("B_PASSAGEM")
                aNovaLinha("Res") = sx_GetString("B_RES")
                aNovaLinha("Inicial") = zQtyIni
                aNovaLinha("Cortes") = zCortes
                aNovaLinha("Actual") = zActual
                ' The record number is stored with the row so a later step can go straight back to
                ' that coil record.
                aNovaLinha("Recno") = sx_RecNo()

                DT2.Rows.Add(aNovaLinha)
            End If
            sx_Skip(1)
        Loop

        sx_Close()


        Grid2.DataSource = DT2
        ' With no listed coils, mMatricula is reset to an empty string rather than keeping the
        ' previous product's value.
        If Grid2.Rows.Count > 0 Then
            mMatricula = Grid2.Rows(0).Cells("Matricula").Value
        Else
            mMatricula = ""
        End If
        Grid1.Focus()
    End Sub
    ''' <summary>
    ''' Locks the product code once an item is set up, so it cannot change under the loaded prices,
    ''' and enables every other item field. It returns no value.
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
        sObs.Enabled = True
    End Function
    ''' <summary>
    ''' Builds the help texts and attaches them all to a single new ToolTip instance. Each call
    ''' creates another instance.
    ''' </summary>
    Public Function xSetTooltips()
        Dim aaa As New ToolTip                                            'para tooltips
        Dim NewProdToolTip
        Dim sProductToolTip, xSeekFamToolTip, xSeekNomToolTip, xSeekGenToolTip, sDesc1ToolTip, sDesc2ToolTip, sDesct1ToolTip, sDesc3ToolTip, sDesc4ToolTip
        Dim sQuantToolTip, sUnitToolTip, sDesct2ToolTip, sDesct3ToolTip, sDesct4ToolTip, xTaxaTipToolTip, sUnToolTip, sCustoToolTip, SaveToolTip, CalcToolTip, CancelToolTip, xHelpGrid1ToolTip

        sProductToolTip = "Entre o código de produto ou deixe em branco" & vbNewLine &
                "para um produto sem código. No futuro este campo irá" & vbNewLine &
                "aceitar um código de barras ou uma referência" & vbNewLine &
                "de fornecedor"

        xSeekFamToolTip = "Entre a parte inicial de um código de produto" & vbNewLine &
            "e depois use este botão para visuslizar uma" & vbNewLine &
            "lista de produtos para essa família"

        xSeekNomToolTip = "Entre a parte inicial do nome de um produto" & vbNewLine &
            "e depois use este botão para visuslizar uma" & vbNewLine &
            "lista de produtos que começam com esse" & vbNewLine &
            "conjunto de caracteres"

        xSeekGenToolTip = "Entre a referência genérica de um produto" & vbNewLine &
            "e depois use este botão para visuslizar uma" & vbNewLine &
            "lista de produtos dessa Referência Genérica"

        sDesc1ToolTip = "O nome do produto"

        sDesc2ToolTip = "Continuação do nome ou o código da bobine" & vbNewLine &
            "de onde se pretende fazer o corte (no" & vbNewLine &
            "caso de um produto tipo cabo)"

        sDesc3ToolTip = "Mais informação sobre o produto ou o local onde se encontra" & vbNewLine &
            "localizada a bobine de onde se pretende fazer o corte (no" & vbNewLine &
            "caso de um produto tipo cabo)"

        sDesc4ToolTip = "Mais informação sobre o produto"

        sQuantToolTip = "Quantidade. Tem de ser maior ou igual a zero"

        sUnitToolTip = "O preço por unidade, sem descontos"

        sDesct1ToolTip = "% de desconto 1"
        sDesct2ToolTip = "% de desconto 2"
        sDesct3ToolTip = "% de desconto 3"
        sDesct4ToolTip = "% de desconto 4"

        xTaxaTipToolTip = "Taxa de IVA a adicionar ao preço do produto"

        sUnToolTip = "Campo opcional. Pode indicar Metros, Litros, Horas, etc."

        sCustoToolTip = "Preço unitário de custo (se for conhecido)"

        SaveToolTip = "Valida, Recalcula e faz Save deste item"
        CalcToolTip = "Use este botão para recalcular o item sem fazer Save"
        CancelToolTip = "Abandona sem guardar"
        xHelpGrid1ToolTip = "Faça duplo clique no selector de Produtos (coluna à" & vbNewLine &
            "esquerda dos códigos de produto), para seleccionar" & vbNewLine &
            "um dos produtos da lista. Faça duplo clique num" & vbNewLine &
            "dos titulos para ordenar noutra sequência"

        NewProdToolTip = "Adiciona um novo produto à base de dados"

        aaa.SetToolTip(sProduct, sProductToolTip)
        aaa.SetToolTip(btnFam, xSeekFamToolTip)
        aaa.SetToolTip(btnNom, xSeekNomToolTip)
        aaa.SetToolTip(btnGen, xSeekGenToolTip)
        aaa.SetToolTip(sDesc1, sDesc1ToolTip)
        aaa.SetToolTip(sDesc2, sDesc2ToolTip)
        aaa.SetToolTip(sDesc3, sDesc3ToolTip)
        aaa.SetToolTip(sDesc4, sDesc4ToolTip)
        aaa.SetToolTip(sQuant, sQuantToolTip)
        aaa.SetToolTip(sUnit, sUnitToolTip)
        aaa.SetToolTip(sDesct1, sDesct1ToolTip)
        aaa.SetToolTip(sDesct2, sDesct2ToolTip)
        aaa.SetToolTip(sDesct3, sDesct3ToolTip)
        aaa.SetToolTip(sDesct4, sDesct4ToolTip)
        aaa.SetToolTip(sTaxaIva, xTaxaTipToolTip)
        aaa.SetToolTip(sUn, sUnToolTip)
        aaa.SetToolTip(sCusto, sCustoToolTip)
        aaa.SetToolTip(btnSave, SaveToolTip)
        aaa.SetToolTip(btnCalc, CalcToolTip)
        aaa.SetToolTip(btnCancel, CancelToolTip)
        aaa.SetToolTip(btnNewProd, NewProdToolTip)
        aaa.SetToolTip(Grid1, xHelpGrid1ToolTip)
    End Function
End Class
