' Shows the purchase order lines of one supplier in a grid, with the selected line's details in a
' side panel, and prints that supplier's pending lines through a report. The supplier comes from
' the PCFFOR record number in Dranovik1.mPointerP2, and the supplier code and name are kept in
' Dranovik2. xShowEncs reads PCFEIT lines into dataTable1, filtered by status and packaging, and
' sums the pending value. Selecting a grid row re-reads that PCFEIT record through its stored
' Recno and prices it again with Dranovik1.xCalcItem. Printing first rebuilds a temporary DBF with
' xCriaTempFile, then fills it with xExtraiDados, and only then opens the report.
Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports Apollo.ApolloAPI
Imports Infragistics.Win.UltraWinGrid

Public Class PCFFOR_Encomendas
    ''' <summary>
    ''' Every column is added by name only, so each one holds String values. The grid therefore gets
    ''' text that is already formatted, and any sorting on it compares text, not numbers.
    ''' </summary>
    Dim dataTable1 As New DataTable("Orders")
    Dim mMsg As String
    ''' <summary>
    ''' Base path of the temporary report table, without extension. btnPrint sets it, and
    ''' xExtraiDados opens it.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' IVA type of the current line. Each method that calls xCalcItem reads it again from the
    ''' record first.
    ''' </summary>
    Dim mIvaTp As String
    Private Sub PCFFOR_Encomendas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Form texts are set before the data loads. Any language code other than p, e or s leaves
        ' the designer texts in place.
        set_prompts(Dranovik1.mLang)
        dataTable1.Columns.Add("EncNum")          'Encomenda
        dataTable1.Columns.Add("Sit")          'Sit.
        dataTable1.Columns.Add("Product")       'Produto
        dataTable1.Columns.Add("ProdName")    'Nome
        dataTable1.Columns.Add("DateEnc")          'Data
        dataTable1.Columns.Add("DatePrev")          'Prevista
        dataTable1.Columns.Add("Embala")          'Emb
        dataTable1.Columns.Add("QuantEnc")         'Quant
        dataTable1.Columns.Add("QuantEnt")         'Entregue
        dataTable1.Columns.Add("Unit")           'Unit
        dataTable1.Columns.Add("Atrazo")       'Diff in Days Enc/Prevista
        dataTable1.Columns.Add("Falta")        'Quant-Entregue
        dataTable1.Columns.Add("Liq")   'Quant*Unit
        dataTable1.Columns.Add("Recno")
        ' Dranovik1.mPointerP2 must already hold the record number of a PCFFOR supplier when the
        ' form loads.
        DranovikX.XUSE(Dranovik1.fPCFFOR, "SHARE")
        ' Only the supplier code and name are needed from PCFFOR here, so the file is closed as
        ' soon as they are read.
        sx_Go(Dranovik1.mPointerP2)
        Dranovik2.zFornCode = sx_GetString("F_SUPPLIER")
        Dranovik2.zFornName = sx_GetString("F_NAME")
        sx_Close()
        NicePanel6.HeaderText = VB.Trim(Dranovik2.zFornCode) + " - " + VB.Trim(Dranovik2.zFornName)
        rb1.Checked = True
        If Dranovik1.mSmallScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        End If
        ' Fills the grid for the supplier just loaded. rb1 is checked first so that every
        ' packaging type passes the filter.
        xShowEncs()

    End Sub
    ''' <summary>
    ''' Rebuilds dataTable1 for Dranovik2.zFornCode: open lines only through PCFEIT7, or every line
    ''' through PCFEITB when sAll is checked.
    ''' </summary>
    Function xShowEncs()
        ' Each row is written as formatted text. mTotLiq collects the value still to be delivered
        ' on open lines and is shown in sTotPend at the end.
        Dim mQuantEnt As Double
        Dim w_filtro As Boolean

        Dim mTotLiq As Double
        Dim mFalta As Double
        Dim mEncDt As String
        Dim mPrevDt As String
        Dim mDiffDays As Long
        Dim NewRow As DataRow
        Cursor.Current = Cursors.WaitCursor
        ' Clears the rows, not the columns, so the table can be refilled for a new supplier or
        ' filter.
        dataTable1.Clear()

        DranovikX.XUSE(Dranovik1.fPCFEIT, "SHARE")
        If sAll.Checked = False Then
            ' The seek key starts with "A", so this order groups a supplier's open lines together.
            ' With sAll checked, PCFEITB is sought by supplier code alone and every status is
            ' read.
            sx_SetOrder(sx_TagArea("PCFEIT7"))
            sx_Seek("A" + Dranovik2.zFornCode)
        Else
            sx_SetOrder(sx_TagArea("PCFEITB"))
            sx_Seek(Dranovik2.zFornCode)

        End If
        mTotLiq = 0
        ' The loop ends at the first record whose I_SUPPLIER differs from zFornCode, or at end of
        ' file. If the seek finds no line for the supplier, the grid stays empty.
        Do While sx_GetString("I_SUPPLIER") = Dranovik2.zFornCode And Not sx_Eof()


            ' Lines with a blank product are skipped but still stepped over by the sx_Skip below.
            If VB.Trim(sx_GetString("I_PRODUCT")) <> "" Then
                '-------------------------------------------------------------------------------------------
                NewRow = dataTable1.NewRow()
                Dranovik1.mStatus = sx_GetString("I_STATUS")
                'Filter Rolos/Bobines/Pecas
                Dim mEmbala = sx_GetString("I_EMBALA")
                w_filtro = False
                ' Packaging filter taken from the first character of I_EMBALA: rb1 accepts all
                ' lines, rb2 only "B", rb3 only "P" and rb4 only "R". A line with "R" is dropped
                ' while rb2 is checked.
                If rb1.Checked = True Then
                    w_filtro = True
                ElseIf rb2.Checked = True Then
                    If VB.Mid(mEmbala, 1, 1) = "B" Then
                        w_filtro = True
                    End If
                ElseIf rb3.Checked = True Then
                    If VB.Mid(mEmbala, 1, 1) = "P" Then
                        w_filtro = True
                    End If
                ElseIf rb4.Checked = True Then
                    If VB.Mid(mEmbala, 1, 1) = "R" Then
                        w_filtro = True
                    End If
                End If
                If w_filtro = True Then
                    Dranovik1.mQuant = sx_GetDouble("I_QUANT")
                    mQuantEnt = sx_GetDouble("I_ENTREGUE")
                    ' A line that was delivered beyond its ordered quantity gives a negative
                    ' mFalta.
                    mFalta = Dranovik1.mQuant - mQuantEnt

                    mEncDt = Dranovik4.xx_GetDateString("I_DATE")
                    ' A blank expected date becomes Dranovik1.mNodate, so CDate below still gets a
                    ' date string.
                    If VB.Mid(sx_GetString("I_PREVISTA"), 1, 2) = Space(2) Then
                        mPrevDt = Dranovik1.mNodate
                    Else
                        mPrevDt = Dranovik4.xx_GetDateString("I_PREVISTA")
                    End If
                    ' Counts days from the order date to the expected date. An expected date ten
                    ' days after ordering gives 10, and one earlier than the order date gives a
                    ' negative count.
                    mDiffDays = DateDiff(DateInterval.Day, CDate(mEncDt), CDate(mPrevDt))
                    Dranovik1.mUnit = sx_GetDouble("I_UNIT")
                    Dranovik1.mDesct1 = sx_GetDouble("I_DESCT")
                    Dranovik1.mDesct2 = sx_GetDouble("I_DESCT2")
                    Dranovik1.mDesct3 = sx_GetDouble("I_DESCT3")
                    Dranovik1.mDesct4 = sx_GetDouble("I_DESCT4")
                    mIvaTp = sx_GetString("I_IVA_TP")
                    Dranovik1.mTaxaIva = sx_GetDouble("I_IVA")
                    Dranovik1.mMoeda = sx_GetString("I_MOEDA")
                    Dranovik1.mCambio = sx_GetDouble("I_CAMBIO")
                    ' The lines below read mLiq and mUnitAfterDiscount as Dranovik1 holds them
                    ' after this call.
                    Dranovik1.xCalcItem(Dranovik1.mQuant, Dranovik1.mUnit, _
                            Dranovik1.mDesct1, Dranovik1.mDesct2, Dranovik1.mDesct3, _
                            Dranovik1.mDesct4, mIvaTp, Dranovik1.mTaxaIva, Dranovik1.mMoeda, Dranovik1.mCambio)

                    ' Only status "A" lines add to the pending total. They add the share of mLiq
                    ' for the remaining quantity: 100 ordered with 60 delivered adds the value of
                    ' 40.
                    If Dranovik1.mStatus = "A" And Dranovik1.mQuant <> 0 Then
                        ' The mQuant <> 0 test above keeps a zero-quantity line out of the total
                        ' and avoids dividing by zero.
                        mTotLiq = mTotLiq + Dranovik1.mLiq * mFalta / Dranovik1.mQuant
                    End If


                    ' Alteração efectuada para um cliente que vende rolos de 50 metros e fornecedores enviam 50 mil metros.
                    If VB.Trim(Dranovik1.mContrib) = "502884347" Then
                        ' Only the displayed unit price is scaled. mLiq and the pending total stay
                        ' as xCalcItem returned them.
                        Dranovik1.mUnitAfterDiscount = Dranovik1.mUnitAfterDiscount * 1000
                        ' i_UN = M + MT   Ex: mUnitAfterDiscount = 1 (€ por metro)
                    End If

                    NewRow("EncNum") = sx_GetString("I_NUMBER")
                    NewRow("Sit") = Dranovik1.mStatus
                    NewRow("Product") = sx_GetString("I_PRODUCT")
                    NewRow("ProdName") = sx_GetString("I_DESC_1")
                    NewRow("DateEnc") = Dranovik4.xx_GetDateString("I_DATE")
                    NewRow("DatePrev") = Dranovik4.xx_GetDateString("I_PREVISTA")
                    NewRow("Embala") = sx_GetString("I_EMBALA")
                    ' This mask shows a zero ordered quantity as empty text, while the delivered
                    ' and missing columns use a 0 digit and show 0.
                    NewRow("QuantEnc") = Format(Dranovik1.mQuant, "###,###,###")
                    NewRow("QuantEnt") = Format(mQuantEnt, "###,###,##0")
                    NewRow("Falta") = Format(mFalta, "###,###,##0")
                    NewRow("Atrazo") = Format(mDiffDays, "##,###")

                    ' mDec = 2 shows the unit price with two decimals, and any other value shows
                    ' five. Under the contributor test the scaled price always uses two decimals.
                    If Dranovik1.mDec = 2 Or VB.Trim(Dranovik1.mContrib) = "502884347" Then
                        NewRow("Unit") = Format(Dranovik1.mUnitAfterDiscount, "##,###,##0.00")
                    Else
                        NewRow("Unit") = Format(Dranovik1.mUnitAfterDiscount, "###,##0.00000")
                    End If
                    NewRow("Liq") = Format(Dranovik1.mLiq, "###,###,##0.00")
                    ' The PCFEIT record number lets UltraGrid1_AfterRowActivate reopen this exact
                    ' line later.
                    NewRow("Recno") = sx_RecNo()
                    dataTable1.Rows.Add(NewRow)
                End If
            End If
            '-------------------------------------------------------------------------------------------
            sx_Skip(1)
            ' In open-only mode the first record after the "A" run ends the list. Going to the
            ' bottom and one step past it makes sx_Eof true, so the loop stops.
            If sAll.Checked = False AndAlso sx_GetString("I_STATUS") <> "A" Then
                sx_GoBottom()
                sx_Skip(1)
            End If
        Loop
        ' Closes every open area, including PCFEIT, so later handlers must reopen the files they
        ' need.
        sx_CloseAll()
        sTotPend.Text = Format(mTotLiq, "###,###,##0.00 €")
        Me.UltraGrid1.DataSource = dataTable1
        If UltraGrid1.Rows.Count > 0 Then
            ' Activating the first row fills the detail panel for it. With no rows, the panel
            ' keeps its previous content.
            UltraGrid1.ActiveRow = UltraGrid1.Rows(0)
        End If

        Cursor.Current = Cursors.Default
        Return (True)

    End Function

    Private Sub PCFFOR_Encomendas_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Escape closes the form by disposing it, without any confirmation.
            Me.Dispose()
        End If
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' The button is disabled first so that a second click cannot reach a form that is being
        ' disposed.
        btnReturn.Enabled = False
        Me.Dispose()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        DranovikX.XUSE(Dranovik1.fPCFFOR, "SHARE")
        ' Moves in the same key order as the supplier list (mSeqP 1 to 3). Any other value keeps
        ' the file's current order.
        Select Case Dranovik1.mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFFOR1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFFOR2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFFOR3"))
        End Select
        sx_Go(Dranovik1.mPointerP2)
        sx_Skip(-1)
        ' At the first supplier, mPointerP2 is left unchanged and the grid keeps its rows.
        If sx_Bof() Then
            sx_Close()
            VB.MsgBox(Dranovik1.xLang("Inicio do Ficheiro", "Beginning of File", "Inicio del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        Else
            Dranovik1.mPointerP2 = sx_RecNo()
            sx_Close()
        End If

        ' The file is opened again to read the new supplier's code and name. The detail panel is
        ' then cleared, because the old selected line belongs to the previous supplier.
        DranovikX.XUSE(Dranovik1.fPCFFOR, "SHARE")
        sx_Go(Dranovik1.mPointerP2)
        Dranovik2.zFornCode = sx_GetString("F_SUPPLIER")
        Dranovik2.zFornName = sx_GetString("F_NAME")
        sx_Close()
        xClearData()
        NicePanel6.HeaderText = VB.Trim(Dranovik2.zFornCode) + " - " + VB.Trim(Dranovik2.zFornName)

        xShowEncs()


    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        DranovikX.XUSE(Dranovik1.fPCFFOR, "SHARE")
        Select Case Dranovik1.mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFFOR1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFFOR2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFFOR3"))
        End Select
        sx_Go(Dranovik1.mPointerP2)
        sx_Skip(1)
        ' At the last supplier, mPointerP2 stays as it was and nothing is reloaded.
        If sx_Eof() Then
            sx_Close()
            VB.MsgBox(Dranovik1.xLang("Fim do Ficheiro", "End of File", "Fin del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        Else
            Dranovik1.mPointerP2 = sx_RecNo()
            sx_Close()
        End If

        DranovikX.XUSE(Dranovik1.fPCFFOR, "SHARE")
        sx_Go(Dranovik1.mPointerP2)
        Dranovik2.zFornCode = sx_GetString("F_SUPPLIER")
        Dranovik2.zFornName = sx_GetString("F_NAME")
        sx_Close()
        xClearData()
        NicePanel6.HeaderText = VB.Trim(Dranovik2.zFornCode) + " - " + VB.Trim(Dranovik2.zFornName)

        xShowEncs()


    End Sub

    ''' <summary>
    ''' Shows the full detail of the activated row. It reloads the PCFEIT record by the row's Recno
    ''' and prices it again, so the shown totals come from xCalcItem and not from the grid text.
    ''' </summary>
    Private Sub UltraGrid1_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterRowActivate
        Dim mEncNum As String

        If UltraGrid1.Rows.Count = 0 Then
            Exit Sub
        End If
        ' The Recno cell holds the PCFEIT record number written by xShowEncs.
        Dranovik1.mEitRec = UltraGrid1.ActiveRow.Cells("Recno").Value
        DranovikX.XUSE(Dranovik1.fPCFEIT, "SHARE")
        sx_Go(Dranovik1.mEitRec)
        mEncNum = sx_GetString("I_NUMBER")
        Dranovik2.zFornCode = sx_GetString("I_SUPPLIER")
        Dranovik1.mStatus = sx_GetString("I_STATUS")
        Dranovik1.mProduct = sx_GetString("I_PRODUCT")
        Dranovik1.mQuant = sx_GetDouble("I_QUANT")
        Dranovik1.mUnit = sx_GetDouble("I_UNIT")
        Dranovik1.mDesct1 = sx_GetDouble("I_DESCT")
        Dranovik1.mDesct2 = sx_GetDouble("I_DESCT2")
        Dranovik1.mDesct3 = sx_GetDouble("I_DESCT3")
        Dranovik1.mDesct4 = sx_GetDouble("I_DESCT4")
        mIvaTp = sx_GetString("I_IVA_TP")
        Dranovik1.mTaxaIva = sx_GetDouble("I_IVA")
        Dranovik1.mMoeda = sx_GetString("I_MOEDA")
        Dranovik1.mCambio = sx_GetDouble("I_CAMBIO")
        Dranovik1.xCalcItem(Dranovik1.mQuant, Dranovik1.mUnit, _
                Dranovik1.mDesct1, Dranovik1.mDesct2, Dranovik1.mDesct3, _
                Dranovik1.mDesct4, mIvaTp, Dranovik1.mTaxaIva, Dranovik1.mMoeda, Dranovik1.mCambio)

        Dim mEncHead = VB.Trim(sx_GetString("I_PRODUCT")) + " - " + VB.Trim(sx_GetString("I_DESC_1"))
        NicePanel1.HeaderText = mEncHead
        sProduct.Text = Dranovik1.mProduct
        sDesc1.Text = sx_GetString("I_DESC_1")
        sDesc2.Text = sx_GetString("I_DESC_2")
        sDesc3.Text = sx_GetString("I_DESC_3")
        sDesc4.Text = sx_GetString("I_DESC_4")
        sQuant.Text = Dranovik1.mQuant
        sUn.Text = sx_GetString("I_UN")
        sEmbala.Text = sx_GetString("I_EMBALA")

        ' mUnit2 is the net price per unit after discounts. For example, mLiq 90 over 10 units
        ' gives 9. A zero quantity gives 0 instead of a division by zero.
        Dim mUnit2 As Double
        If Dranovik1.mQuant <> 0 Then
            mUnit2 = Dranovik1.mLiq / Dranovik1.mQuant
        Else
            mUnit2 = 0
        End If
        ' A "K" line shows both prices per thousand units: a unit price of 0.012 shows as 12.00.
        If sx_GetString("I_KM") = "K" Then
            sKm.Checked = True
            sUnit.Text = Format(Dranovik1.mUnit * 1000, "###,###,##0.00")
            sUnit2.Text = Format(mUnit2 * 1000, "###,###,##0.00")
        Else
            sKm.Checked = False
            If Dranovik1.mDec = 2 Then
                sUnit.Text = Format(Dranovik1.mUnit, "###,###,##0.00")
                sUnit2.Text = Format(mUnit2, "###,###,##0.00")
            Else
                sUnit.Text = Format(Dranovik1.mUnit, "###,###,##0.00000")
                sUnit2.Text = Format(mUnit2, "###,###,##0.00000")
            End If

        End If
        sDesct1.Text = Dranovik1.mDesct1
        sDesct2.Text = Dranovik1.mDesct2
        sDesct3.Text = Dranovik1.mDesct3
        sDesct4.Text = Dranovik1.mDesct4

        sTaxaIVA.Text = Dranovik1.mTaxaIva
        sTaxaIVA.Text = sx_GetDouble("I_IVA")

        ' A "-" IVA type is shown by checking sIvaTp.
        If sx_GetString("I_IVA_TP") = "-" Then
            sIvaTp.Checked = True

        Else
            sIvaTp.Checked = False

        End If
        sRemarks.Text = sx_GetString("I_REMARKS")
        sDoc.Text = sx_GetString("I_DOC")
        sDocDt.Text = Dranovik4.xx_GetDateString("I_DOC_DT")
        sEncDt.Text = Dranovik4.xx_GetDateString("I_DATE")
        sPrevDt.Text = Dranovik4.xx_GetDateString("I_PREVISTA")
        Dim mQuantEnt As Double = sx_GetDouble("I_ENTREGUE")
        Dim mFalta As Object

        sEntregue.Text = Format(mQuantEnt, "###,###,##0")

        ' Computed the same way as the grid's Falta column.
        mFalta = Dranovik1.mQuant - mQuantEnt
        sFalta.Text = Format(mFalta, "###,###,##0")
        sLiq.Text = Format(Dranovik1.mLiq, "###,###,##0.00")
        ' mIvaAmt and mValComIva are taken as xCalcItem left them for this line.
        sIVAValue.Text = Format(Dranovik1.mIvaAmt, "###,###,##0.00")
        sTotal.Text = Format(Dranovik1.mValComIva, "###,###,##0.00")
        Dranovik1.mEitRec = sx_RecNo()
        sx_Close()


    End Sub

    ''' <summary>
    ''' Resets every detail field. Text fields become empty and numeric ones become 0. It is used
    ''' when moving to another supplier.
    ''' </summary>
    Function xClearData()
        NicePanel1.HeaderText = ""
        sProduct.Text = ""
        sDesc1.Text = ""
        sDesc2.Text = ""
        sDesc3.Text = ""
        sDesc4.Text = ""
        sQuant.Text = 0
        sUn.Text = ""
        sEmbala.Text = ""
        sUnit.Text = 0
        sUnit2.Text = 0
        sKm.Checked = False
        sDesct1.Text = 0
        sDesct2.Text = 0
        sDesct3.Text = 0
        sDesct4.Text = 0
        sTaxaIVA.Text = 0
        sTaxaIVA.Text = 0
        sIvaTp.Checked = False
        sRemarks.Text = ""
        sDoc.Text = ""
        sDocDt.Text = ""
        sEncDt.Text = ""
        sPrevDt.Text = ""
        sEntregue.Text = 0
        sFalta.Text = 0
        sLiq.Text = 0
        sIVAValue.Text = 0
        sTotal.Text = 0
        Return True
    End Function

    ''' <summary>
    ''' Switches between open lines only and all lines, and rebuilds the grid.
    ''' </summary>
    Private Sub sAll_CheckedChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles sAll.CheckedChanged
        xShowEncs()

    End Sub

    ''' <summary>
    ''' mLang is a one-letter code: "p", "e" or "s". The return value is always True.
    ''' </summary>
    Function set_prompts(ByVal mLang As String) As Object
        If mLang = "p" Then
            Me.Text = "Dranovik 2000 - Encomendas de Fornecedor"

            lQuant.Text = "Quantidade"
            lEmbala.Text = "Embalagem"
            lUnit.Text = "Unidades"
            lPrUnit.Text = "Preço Unit"
            lDesct.Text = "Descontos"
            lTaxaIva.Text = "Taxa de IVA"
            lNotes.Text = "Notas"
            lLiq.Text = "Preço Liq"

            lDataEnc.Text = "Data Enc"
            lDataPrev.Text = "Data Prevista"
            lEntregue.Text = "Entregue"
            lFalta.Text = "Falta"
            lInv.Text = "Fatura/GR"
            lDocDate.Text = "Data"

            lTot1.Text = "Total sem IVA"
            lTotIva.Text = "Total de IVA"
            lTot2.Text = "Total com IVA"
            lTotPend.Text = "Total Pendente"

        ElseIf mLang = "e" Then
            Me.Text = "Dranovik 2000 - Client Orders"

            lQuant.Text = "Quantity"
            lEmbala.Text = "Packaging"
            lUnit.Text = "Units"
            lPrUnit.Text = "Unit Price"
            lDesct.Text = "Discounts"
            lTaxaIva.Text = "VAT Rate"
            lNotes.Text = "Notes"
            lLiq.Text = "Net Price"

            lDataEnc.Text = "Order Date"
            lDataPrev.Text = "Sched Date"
            lEntregue.Text = "Delivered"
            lFalta.Text = "Missing"
            lInv.Text = "Invoice/S.D."
            lDocDate.Text = "Date"

            lTot1.Text = "Total w/o IVA"
            lTotIva.Text = "VAT Total"
            lTot2.Text = "Total with VAT"
            lTotPend.Text = "Outstanding Total"

        ElseIf mLang = "s" Then
            Me.Text = "Dranovik 2000 - Pedidos de Fornecedors"

            lQuant.Text = "Quantidade"
            lEmbala.Text = "Embalage"
            lUnit.Text = "Unidades"
            lPrUnit.Text = "Precio Unit"
            lDesct.Text = "Descuentos"
            lTaxaIva.Text = "Taxa de IVA"
            lNotes.Text = "Notas"
            lLiq.Text = "Precio Liq"

            lDataEnc.Text = "Fecha Pedido"
            lDataPrev.Text = "Prevision"
            lEntregue.Text = "Entregue"
            lFalta.Text = "Falta"
            lInv.Text = "Fatura/GR"
            lDocDate.Text = "Fecha"

            lTot1.Text = "Total sin IVA"
            lTotIva.Text = "Total de IVA"
            lTot2.Text = "Total con IVA"
            lTotPend.Text = "Total Pendiente"

        End If

        Return True
    End Function

    Private Sub btnFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFicha.Click
        ' This form is hidden while the supplier card runs modally, and the button stays disabled
        ' afterwards.
        Me.btnFicha.Enabled = False

        Me.Hide()

        Dim F As New PCFFOR_Ficha_Fornecedor
        F.ShowDialog()

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The filter is an xBase expression used by xExtraiDados through sx_Query. It keeps lines
        ' with quantity still to deliver for this supplier. The code is cut to 8 characters, the
        ' width of the CLIENTE field.
        Dranovik1.mPrtFilter = "I_QUANT-I_ENTREGUE > 0"
        Dranovik1.mPrtFilter = Dranovik1.mPrtFilter + ".AND. I_SUPPLIER = '" + VB.Mid(Dranovik2.zFornCode, 1, 8) + "'"
        Dranovik1.mRepName = "Encomendas Pendentes"
        ' The table is rebuilt on every print, so data from an earlier run never carries over.
        w_file = Dranovik1.mTempFolder + "T0000L33"
        xCriaTempFile(w_file)
        xExtraiDados()

        Dranovik1.mReport = Dranovik1.mPath8 + "CR_PCFL33.rpt"
        Dranovik1.mSubRep = ""
        ' The filter is cleared once the extraction has used it, before the report form is opened.
        Dranovik1.mPrtFilter = ""
        Dranovik1.mChangeSeq = True

        ' The temporary table is already filled before this test. When the report file is missing,
        ' only the message is shown.
        If (System.IO.File.Exists(Dranovik1.mReport) = False) Then
            VB.MsgBox("O mapa " + Dranovik1.mReport + " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim F As CRPrint
        F = New CRPrint
        F.ShowDialog()
        F.Dispose()

        ' The whole form is disposed after printing, so the user returns to the caller and not to
        ' this grid.
        Me.Dispose()
    End Sub

    Private Sub UltraGrid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid1.InitializeLayout
        ' Runs when the table is bound. Columns not named here keep the grid's default width.
        UltraGrid1.DisplayLayout.Bands(0).Columns("EncNum").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Product").Width = 100
        UltraGrid1.DisplayLayout.Bands(0).Columns("ProdName").Width = 220
        UltraGrid1.DisplayLayout.Bands(0).Columns("DateEnc").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("QuantEnc").Width = 65
        UltraGrid1.DisplayLayout.Bands(0).Columns("QuantEnt").Width = 65
        UltraGrid1.DisplayLayout.Bands(0).Columns("Falta").Width = 65
        UltraGrid1.DisplayLayout.Bands(0).Columns("Atrazo").Width = 40
        UltraGrid1.DisplayLayout.Bands(0).Columns("Recno").Width = 70
        UltraGrid1.DisplayLayout.Bands(0).Columns("DatePrev").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Sit").Width = 35
        UltraGrid1.DisplayLayout.Bands(0).Columns("Liq").Width = 80

        UltraGrid1.DisplayLayout.Bands(0).Columns("QuantEnc").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("QuantEnt").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Falta").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Liq").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
    End Sub

    ''' <summary>
    ''' Creates an empty DBF with the report's field layout, plus a CDX index on it. The ByRef
    ''' parameter shadows the class field w_file, and btnPrint passes that same field.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)
        ' Old files are removed first. File.Delete does not fail when the file is absent, so a
        ' first run works.
        File.Delete(w_file + ".DBF")
        Dim w_file_cdx As String
        w_file_cdx = w_file + ".CDX"
        File.Delete(w_file_cdx)

        ' The field count given to sx_CreateNew. It matches the 28 sx_CreateField calls below, so
        ' adding or removing a field means changing it too.
        Dim w_areas = 28


        Dim x_New = sx_CreateNew(w_file + ".DBF", "Tmp", Dranovik1.SDEFOX, w_areas)


        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("DESC", "C", 40, 0)
        sx_CreateField("EMBALA", "C", 3, 0)
        sx_CreateField("KM", "C", 1, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("PREVISTA", "D", 8, 0)
        sx_CreateField("MESPREV", "C", 7, 0)
        sx_CreateField("SIT", "C", 1, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("QUANT", "N", 12, 0)
        sx_CreateField("FALTA", "N", 12, 0)
        sx_CreateField("UNIT", "N", 15, 5)
        ' A numeric field of width 2 with no decimals, so it holds whole rates of up to two
        ' digits.
        sx_CreateField("TAXAIVA", "N", 2, 0)
        sx_CreateField("DESCT1", "N", 10, 2)
        sx_CreateField("DESCT2", "N", 10, 2)
        sx_CreateField("DESCT3", "N", 10, 2)
        sx_CreateField("DESCT4", "N", 10, 2)
        sx_CreateField("MOEDA", "C", 3, 0)
        sx_CreateField("CAMBIO", "N", 12, 5)
        sx_CreateField("LIQ", "N", 12, 2)
        sx_CreateField("IVA", "N", 12, 2)
        sx_CreateField("TOT", "N", 12, 2)
        sx_CreateField("SIN", "C", 9, 0)
        sx_CreateField("DEC", "N", 2, 0)
        sx_CreateExec()
        sx_Close()
        '
        ' Criar o Cdx para a eventualidade de conter muitos registos, criar o Cdx desta forma é bastante rápido
        Dim x_use = sx_Use(w_file, "Tmp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        ' The tag orders the rows by supplier, then by order date (as DTOS text), then by product.
        ' xExtraiDados selects it before appending rows.
        Dim x_index = sx_IndexTag(w_file_cdx, "TmpCdx1", "CLIENTE+DTOS(DATA)+PRODUTO", 0, 0, "")
        sx_Close()
        Return True
    End Function

    ''' <summary>
    ''' Copies the filtered PCFEIT lines into the temporary table, one row per line that passes the
    ''' packaging filter. Each row gets the supplier name, month keys, prices and IVA.
    ''' </summary>
    Public Function xExtraiDados()
        Dim mQuantEnt As Double

        Dim mTotQuant As Double

        Dim mEitArea = DranovikX.XUSE(Dranovik1.fPCFEIT, "SHARE")
        ' sx_Query applies mPrtFilter to this area, so the walk below sees only the matching
        ' lines.
        sx_SetOrder(sx_TagArea("PCFEIT8"))
        ' a filter está muito lenta, pressuponho que seja porque o cliente utilize o dos objectos para o efeito
        Dim xx = sx_Query(Dranovik1.mPrtFilter)
        Dim mComp = sx_RecCount()


        ' Opened by the class field w_file, which must already have been created by xCriaTempFile.
        Dim xa = sx_Use(w_file, "Temp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        Dim mForArea = DranovikX.XUSE(Dranovik1.fPCFFOR, "SHARE")
        ' PCFFOR is ordered by PCFFOR1 so the sx_Seek on the supplier code below can find the
        ' name.
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Select(mEitArea)
        sx_GoTop()
        ' Iniciar extracção de dados para o ficheiro de trabalho da query aos items
        Dim mSeq = 0
        ' Each turn reads from the PCFEIT area. The area is selected again at the end of the turn,
        ' so Skip and Eof act on PCFEIT and not on the lookup or temp areas.
        Do While sx_Eof() = 0

            mSeq = mSeq + 1


            Dim mCliCode As String


            Dim mDesc As String
            Dim mEmbala As String
            Dim mKm As String
            Dim mDate As Date
            Dim mPrev As Date


            Dim mIva As Double

            Dim mName As String
            Dim mPeriod As String

            Dranovik1.mStatus = sx_GetString("I_STATUS")
            Dranovik1.mQuant = sx_GetDouble("I_QUANT")
            mQuantEnt = sx_GetDouble("I_ENTREGUE")
            mCliCode = sx_GetString("I_SUPPLIER")
            Dranovik1.mNumber = sx_GetString("I_NUMBER")
            Dranovik1.mProduct = sx_GetString("I_PRODUCT")
            mDesc = sx_GetString("I_DESC_1")
            mEmbala = sx_GetString("I_EMBALA")
            mKm = sx_GetString("I_KM")
            ' A date field whose first character is blank is treated as empty and replaced by
            ' Dranovik1.xNodate.
            If Mid(sx_GetString("I_DATE"), 1, 1) = Space(1) Then
                mDate = Dranovik1.xNodate
            Else
                mDate = Dranovik4.xx_GetDateString("I_DATE")
            End If

            If Mid(sx_GetString("I_PREVISTA"), 1, 1) = Space(1) Then
                mPrev = Dranovik1.xNodate
            Else
                mPrev = Dranovik4.xx_GetDateString("I_PREVISTA")
            End If
            Dranovik1.mVend = sx_GetString("I_VEND")
            mTotQuant = Dranovik1.mQuant - mQuantEnt
            Dranovik1.mUnit = sx_GetDouble("I_UNIT")
            ' The IVA rate is read as an integer here, while xShowEncs reads it as a double.
            Dranovik1.mTaxaIva = sx_GetInteger("I_IVA")
            Dranovik1.mDesct1 = sx_GetDouble("I_DESCT")
            Dranovik1.mDesct2 = sx_GetDouble("I_DESCT2")
            Dranovik1.mDesct3 = sx_GetDouble("I_DESCT3")
            Dranovik1.mDesct4 = sx_GetDouble("I_DESCT4")
            Dranovik1.mMoeda = sx_GetString("I_MOEDA")
            Dranovik1.mCambio = sx_GetDouble("I_CAMBIO")
            mIvaTp = sx_GetString("I_IVA_TP")

            Dim mFlag = "n"
            ' Same packaging filter as xShowEncs, so the report matches the lines the grid shows.
            If rb1.Checked = True Then
                mFlag = "s"
            ElseIf rb2.Checked = True Then
                If Mid(mEmbala, 1, 1) = "B" Then
                    mFlag = "s"
                End If
            ElseIf rb3.Checked = True Then
                If Mid(mEmbala, 1, 1) = "P" Then
                    mFlag = "s"
                End If
            ElseIf rb4.Checked = True Then
                If Mid(mEmbala, 1, 1) = "R" Then
                    mFlag = "s"
                End If
            End If


            If mFlag = "s" Then


                sx_Select(mForArea)
                sx_Seek(mCliCode)
                ' A supplier missing from PCFFOR gets an empty name instead of stopping the
                ' extraction.
                If sx_Eof() = False Then
                    mName = sx_GetString("F_NAME")
                Else
                    mName = ""
                End If
                sx_Select(xa)
                sx_AppendBlank()
                sx_PutString("CLIENTE", mCliCode)
                sx_PutString("NOME", mName)
                sx_PutString("NUMERO", Dranovik1.mNumber)
                sx_PutString("PRODUTO", Dranovik1.mProduct)
                sx_PutString("DESC", mDesc)
                sx_PutString("EMBALA", mEmbala)
                sx_PutString("KM", mKm)
                sx_PutDateString("DATA", mDate)
                ' The month is not zero-padded: month 3 ends in "/3" and month 11 ends in "/11".
                mPeriod = Year(mDate) & "/" & Month(mDate)
                sx_PutString("MES", mPeriod)

                sx_PutDateString("PREVISTA", mPrev)
                ' O recorde do dia acima já contempla a Data e a Data Prevista, para criar uma variavel com o Mes\Ano e utilizar no crystal para agrupar os registos
                mPeriod = Year(mPrev) & "/" & Month(mPrev)
                sx_PutString("MESPREV", mPeriod)
                sx_PutString("SIT", Dranovik1.mStatus)
                sx_PutString("VEND", Dranovik1.mVend)
                sx_PutDouble("QUANT", Dranovik1.mQuant)
                sx_PutDouble("FALTA", Dranovik1.mQuant - mQuantEnt)
                sx_PutDouble("UNIT", Dranovik1.mUnit)
                sx_PutDouble("TAXAIVA", Dranovik1.mTaxaIva)
                sx_PutDouble("DESCT1", Dranovik1.mDesct1)
                sx_PutDouble("DESCT2", Dranovik1.mDesct2)
                sx_PutDouble("DESCT3", Dranovik1.mDesct3)
                sx_PutDouble("DESCT4", Dranovik1.mDesct4)
                sx_PutString("MOEDA", Dranovik1.mMoeda)
                sx_PutDouble("CAMBIO", Dranovik1.mCambio)
                ' Para os Pendentes e Atrazadas deve ser passada a quantidade em falta como argumento porque no mapa, o valor Liq já está calculado com a Quant-QuantEnt
                ' mas na função de calculo, é a Quant que preenche o Liq
                If Dranovik1.mFunction = "Pendentes" Or Dranovik1.mFunction = "Atrazadas" Then
                    ' mIvaTp is read from the current line above.
                    Dranovik1.xCalcItem(mTotQuant, Dranovik1.mUnit, _
                            Dranovik1.mDesct1, Dranovik1.mDesct2, Dranovik1.mDesct3, _
                            Dranovik1.mDesct4, mIvaTp, Dranovik1.mTaxaIva, Dranovik1.mMoeda, Dranovik1.mCambio)
                Else
                    ' For other report functions, mLiq covers the full ordered quantity, even when
                    ' part of it was already delivered.
                    Dranovik1.xCalcItem(Dranovik1.mQuant, Dranovik1.mUnit, _
                            Dranovik1.mDesct1, Dranovik1.mDesct2, Dranovik1.mDesct3, _
                            Dranovik1.mDesct4, mIvaTp, Dranovik1.mTaxaIva, Dranovik1.mMoeda, Dranovik1.mCambio)
                End If
                sx_PutDouble("LIQ", Dranovik1.mLiq)
                ' IVA is the net value times the rate, rounded to cents. For example, LIQ 150.00
                ' at rate 23 gives 34.50, so TOT is 184.50.
                mIva = Dranovik1.Round(Dranovik1.mLiq * Dranovik1.mTaxaIva / 100, 2)
                sx_PutDouble("IVA", mIva)
                sx_PutDouble("TOT", Dranovik1.mLiq + mIva)
                sx_PutString("SIN", Dranovik1.mContrib)
                sx_PutInteger("DEC", Dranovik1.mDec)

                ' Each appended row is committed before the loop moves to the next PCFEIT line.
                sx_Commit()
            End If
            sx_Select(mEitArea)
            sx_Skip(1)
        Loop
        sx_CloseAll()

        Return (True)
    End Function

    ''' <summary>
    ''' Reloads the grid with the packaging filter chosen by the radio buttons. The button being
    ''' cleared and the one being set both raise CheckedChanged, so one switch rebuilds the grid
    ''' twice.
    ''' </summary>
    Private Sub rb1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb3.CheckedChanged, rb2.CheckedChanged, rb1.CheckedChanged
        xShowEncs()
    End Sub


End Class
