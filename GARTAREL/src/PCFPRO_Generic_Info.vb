' Shows one product from the product file together with its open client and supplier orders, its
' quotes and its stock movements, each in its own grid. The record is picked by mPointerP2. On
' load, mProduct and mProdName are read from that record before any grid is filled. Prev and Next
' move mPointerP2 through the product file in the order chosen by mSeqP, then rerun the same five
' loaders. Each loader opens its files in shared mode and moves between work areas with sx_Select.
' Each closes all areas before binding its DataTable to a grid.
Imports Apollo.ApolloAPI
Imports Infragistics.Win.UltraWinGrid

Public Class PCFPRO_Generic_Info

    ''' <summary>
    ''' The four tables are created here without columns. Form Load adds the columns once, and the
    ''' loaders only call Clear, which removes rows. So every loader needs Load to have run first,
    ''' or the row("...") assignments would find no column.
    ''' </summary>
    Dim dataTable1 As New DataTable("EncForn")
    Dim dataTable2 As New DataTable("EncClientes")
    Dim dataTable3 As New DataTable("OrcProduto")
    Dim dataTable4 As New DataTable("Transacções")

    Private Sub PCFPRO_Generic_Info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Posiciona os ficheiros

        Dim Exito

        ' Reading the record at mPointerP2 sets mProduct before the loaders below run. xLoadEncCli
        ' and xLoadEncFor use it as their seek key before xLoadProductData reads it again.
        Exito = XUSE(fPCFPRO, "SHARE")
        sx_Go(mPointerP2)
        mProduct = Trim(sx_GetString("P_PRODUCT"))
        mProdName = Trim(sx_GetString("P_NAME"))
        sx_Close()

        'Colecciona os todos os clientes

        sCli2.Items.Clear()
        Exito = XUSE(fNORVALIA, "SHARE")
        ' The combo lists every client in NORVALIA1 order as code, a space, then name.
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        While sx_Eof() = False
            sCli2.Items.Add(sx_GetString("C_CLIENT") & " " & sx_GetString("C_NAME"))
            sx_Skip(1)
        End While
        sx_Close()
        ' Limits the open drop-down to 25 visible entries. The list itself holds one entry per
        ' NORVALIA record.
        sCli2.MaxDropDownItems = 25
        Me.Text = "Produto " & Trim(mProduct) & " - " & Trim(mProdName)

        ' The column names set here are the keys the loaders write to. A name changed in one place
        ' must change in the other.
        dataTable1.Columns.Add("Data")
        dataTable1.Columns.Add("Encomenda")
        dataTable1.Columns.Add("Forn")
        dataTable1.Columns.Add("Nome")
        dataTable1.Columns.Add("Entrega")
        dataTable1.Columns.Add("Embala")
        dataTable1.Columns.Add("Quantidade")
        dataTable1.Columns.Add("Entregue")
        dataTable1.Columns.Add("Falta")

        dataTable2.Columns.Add("Data")
        dataTable2.Columns.Add("Encomenda")
        dataTable2.Columns.Add("Cliente")
        dataTable2.Columns.Add("Nome")
        dataTable2.Columns.Add("Entrega")
        dataTable2.Columns.Add("Embala")
        dataTable2.Columns.Add("Quantidade")
        dataTable2.Columns.Add("Entregue")
        dataTable2.Columns.Add("Falta")

        dataTable3.Columns.Add("Data")
        dataTable3.Columns.Add("Orçamento")
        dataTable3.Columns.Add("Cliente")
        dataTable3.Columns.Add("Nome")
        dataTable3.Columns.Add("Sit")
        dataTable3.Columns.Add("Quantidade")
        dataTable3.Columns.Add("Preço")
        dataTable3.Columns.Add("Custo")
        dataTable3.Columns.Add("Origem")
        dataTable3.Columns.Add("Desconto")

        dataTable4.Columns.Add("Data")
        dataTable4.Columns.Add("Doc")
        dataTable4.Columns.Add("Cliente/Forn")
        dataTable4.Columns.Add("Nome")
        dataTable4.Columns.Add("Documento")
        dataTable4.Columns.Add("Quant")
        dataTable4.Columns.Add("Unit")
        dataTable4.Columns.Add("Desc1")
        dataTable4.Columns.Add("Desc2")
        dataTable4.Columns.Add("Desc3")
        dataTable4.Columns.Add("Desc4")
        dataTable4.Columns.Add("Valor")


        ' Both order loaders run before xLoadProductData, so on this first load they use the
        ' mProduct value taken at the top of this handler.
        Call xLoadEncCli()
        Call xLoadEncFor()
        Call xLoadProductData()
        xLoadOrcProd()

        ' Passing "final" makes xShowTrans move the active row near the end of a long movement
        ' list.
        xShowTrans("final")
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        'Retorna
        Me.Dispose()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        Dim Exito
        Exito = XUSE(fPCFPRO, "SHARE")
        ' mSeqP picks which PCFPRO index defines "previous". Any value other than 1 to 4 leaves
        ' the order as XUSE opened the file.
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPRO3"))
            Case 4
                sx_SetOrder(sx_TagArea("PCFPRO4"))
        End Select
        ' Steps back one record from the current one in the chosen order. At the beginning of the
        ' file the area is closed before the message box, and mPointerP2 and the grids stay
        ' unchanged.
        sx_Go(mPointerP2)
        sx_Skip(-1)
        If sx_Bof Then
            sx_Close()
            MsgBox(xLang("Inicio do Ficheiro", "Beginning of File", "Inicio del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If
        ' Only a successful step stores the new record number, and only then are all grids
        ' reloaded.
        mPointerP2 = sx_RecNo()
        sx_Close()
        Call xLoadEncCli()
        Call xLoadEncFor()
        xLoadProductData()
        xLoadOrcProd()
        xShowTrans("final")
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim Exito
        Exito = XUSE(fPCFPRO, "SHARE")
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPRO3"))
            Case 4
                sx_SetOrder(sx_TagArea("PCFPRO4"))
        End Select
        ' Same as btnPrev_Click in the other direction. Reaching end of file leaves the pointer
        ' and grids as they were.
        sx_Go(mPointerP2)
        sx_Skip(1)
        If sx_Eof Then
            sx_Close()
            MsgBox(xLang("Fim do Ficheiro", "End of File", "Fin del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If
        mPointerP2 = sx_RecNo()
        sx_Close()
        Call xLoadEncCli()
        Call xLoadEncFor()
        xLoadProductData()
        xLoadOrcProd()
        xShowTrans("final")
    End Sub

    ''' <summary>
    ''' Reads the product record at mPointerP2 into the header fields and refreshes mProduct and
    ''' mProdName. After the file is closed, it loads the notes and derives virtual stock from the
    ''' stock and the two order totals.
    ''' </summary>
    Function xLoadProductData()
        Dim xCP, xSA, xKm
        Dim Exito
        Exito = XUSE(fPCFPRO, "SHARE")
        sx_Go(mPointerP2)
        xCP = sx_GetDouble("P_EPMC")
        mProduct = Trim(sx_GetString("P_PRODUCT"))
        mProdName = Trim(sx_GetString("P_NAME"))

        sProduct.Text = mProduct
        sName.Text = mProdName
        sRef.Text = sx_GetString("P_REF")
        sBarras.Text = sx_GetString("P_BARRAS")
        sRefGen.Text = sx_GetString("P_REF_GEN")

        'calcula o stock actual
        Dim mgStki As Double = sx_GetDouble("P_STK_INI")
        Dim mgStkIn As Double = sx_GetDouble("P_STK_IN")
        Dim mgStkOut As Double = sx_GetDouble("P_STK_OUT")
        ' Current stock is initial plus in minus out. For example, 100 + 40 - 25 gives 115.
        xSA = mgStki + mgStkIn - mgStkOut
        sStkAct2.Text = xSA

        sEPmc.Text = xCP
        sVen1E.Text = sx_GetDouble("P_VEN1E")
        sVen2E.Text = sx_GetDouble("P_VEN2E")
        sVen3E.Text = sx_GetDouble("P_VEN3E")
        sVen4E.Text = sx_GetDouble("P_VEN4E")
        sVen5E.Text = sx_GetDouble("P_VEN5E")
        sVen6E.Text = sx_GetDouble("P_VEN6E")

        xKm = sx_GetString("P_KM")

        sEncCli.Text = sx_GetDouble("P_ENC_CLI")
        sEncFor.Text = sx_GetDouble("P_ENC_FOR")
        sWarn.Text = sx_GetString("P_WARN")

        sx_Close()

        ' The notes text arrives through mNotesText, and mOrigNotes keeps a trimmed copy of it as
        ' loaded.
        xGetNotes("P", mProduct)
        sNotes.Text = mNotesText
        mOrigNotes = Trim(mNotesText)

        Dim sStkV, mgEncCli, mgEncFor
        ' The order totals are read back from the text boxes filled above. Virtual stock is
        ' current stock plus supplier orders minus client orders, for example 115 + 30 - 50 = 95.
        mgEncCli = CDbl(sEncCli.Text)
        mgEncFor = CDbl(sEncFor.Text)
        sStkV = xSA + mgEncFor - mgEncCli
        sStkVirtual.Text = sStkV
    End Function

    ''' <summary>
    ''' Fills the client orders grid with every PCFICL line for mProduct. Each line shows its client
    ''' name, ordered, delivered and missing quantities, where missing = ordered - delivered. For
    ''' example, 500 ordered and 320 delivered gives 180.
    ''' </summary>
    Function xLoadEncCli()


        Dim xCountC As Double

        Dim readEntreC As Double
        Dim readFaltC As Double
        Dim xStatusC

        Dim Exito

        xCountC = 0
        dataTable2.Clear()
        ' The handle from XUSE is kept in mIcl so the loop can return to this area after each name
        ' lookup in NORVALIA.
        mIcl = XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL8"))

        Exito = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Select(mIcl)
        sx_SetDeleted(-1)
        ' The PCFICL8 key starts with "A" followed by the product code, so for product X12 the
        ' seek is "AX12".
        sx_Seek("A" & mProduct)

        ' The lines for one product are contiguous in this index, so the loop stops at the first
        ' line for another product or at end of file.
        While sx_Eof() = False And Trim(sx_GetString("I_PRODUCT")) = mProduct

            Dim row As DataRow = dataTable2.NewRow()
            mQuant = sx_GetDouble("I_QUANT")

            readEntreC = sx_GetDouble("I_ENTREGUE")
            readFaltC = mQuant - readEntreC

            If xStatusC = True And readFaltC <= 0 Then
            Else
                mUnit = sx_GetDouble("I_UNIT")
                Dim xLiq As Double
                xLiq = mQuant * mUnit
                Dim xClient As String
                xClient = sx_GetString("I_CLIENT")
                ' The client code must be read before switching to NORVALIA, and the area must be
                ' switched back to mIcl before the remaining I_ fields are read. sx_GetString
                ' reads the selected area. An unknown client shows as "???".
                sx_Select(Exito)
                sx_Seek(xClient)
                Dim xName As String
                If sx_Eof() Then xName = "???" Else xName = sx_GetString("C_NAME")
                sx_Select(mIcl)
                row("Data") = xx_GetDateString("I_DATE")
                row("Nome") = xName
                row("Encomenda") = sx_GetString("I_NUMBER")
                row("Cliente") = sx_GetString("I_CLIENT")
                row("Entrega") = xx_GetDateString("I_PREVISTA")
                row("Embala") = sx_GetString("I_EMBALA")
                ' With a pattern made only of "#", a zero prints as an empty cell. Over-delivery
                ' gives a negative missing quantity with a minus sign.
                row("Quantidade") = Format(mQuant, "###,###,###")
                row("Entregue") = Format(readEntreC, "###,###,###")
                row("Falta") = Format(readFaltC, "###,###,###")
                dataTable2.Rows.Add(row)

                'calcula o valor das encomendas
                xCountC = xCountC + readFaltC

            End If

            sx_Skip(1)
        End While

        ' Closes both the order file and NORVALIA, so the next loader starts with no open areas.
        sx_CloseAll()

        GridEncCli.DataSource = dataTable2

    End Function

    ''' <summary>
    ''' Builds the supplier orders grid from PCFEIT the same way xLoadEncCli builds the client one.
    ''' It takes the name from PCFFOR's F_NAME by I_SUPPLIER and fills dataTable1.
    ''' </summary>
    Function xLoadEncFor()


        Dim xCountF As Double

        Dim readEntreF As Double
        Dim readFaltF As Double
        Dim xStatusF
        Dim mEit
        Dim Exito

        dataTable1.Clear()
        xCountF = 0
        mEit = XUSE(fPCFEIT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEIT8"))

        Exito = XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Select(mEit)

        sx_SetDeleted(-1)
        ' The PCFEIT8 key also begins with "A" and the product code, matching the seek used for
        ' client orders.
        sx_Seek("A" & mProduct)
        While sx_Eof() = False And Trim(sx_GetString("I_PRODUCT")) = mProduct

            Dim row As DataRow = dataTable1.NewRow()
            mQuant = sx_GetDouble("I_QUANT")

            readEntreF = sx_GetDouble("I_ENTREGUE")
            readFaltF = mQuant - readEntreF

            If xStatusF = True And readFaltF <= 0 Then
            Else
                mUnit = sx_GetDouble("I_UNIT")
                Dim xLiq As Double
                xLiq = mQuant * mUnit
                Dim xSupplier As String
                xSupplier = sx_GetString("I_SUPPLIER")
                ' Looks up the supplier name in the PCFFOR area, then reselects mEit before
                ' reading the line's own fields.
                sx_Select(Exito)
                sx_Seek(xSupplier)
                Dim xName As String
                If sx_Eof() Then xName = "???" Else xName = sx_GetString("F_NAME")
                sx_Select(mEit)
                row("Data") = xx_GetDateString("I_DATE")
                row("Nome") = xName
                row("Encomenda") = sx_GetString("I_NUMBER")
                row("Forn") = sx_GetString("I_SUPPLIER")
                row("Entrega") = xx_GetDateString("I_PREVISTA")
                row("Embala") = sx_GetString("I_EMBALA")
                row("Quantidade") = Format(mQuant, "###,###,###")
                row("Entregue") = Format(readEntreF, "###,###,###")
                row("Falta") = Format(readFaltF, "###,###,###")
                dataTable1.Rows.Add(row)

                'calcula o valor das encomendas
                xCountF = xCountF + readFaltF
            End If

            sx_Skip(1)
        End While
        sx_CloseAll()

        GridEncFor.DataSource = dataTable1
    End Function


    ''' <summary>
    ''' Lists the quotes for mProduct dated within the last 180 days. Each shows client name,
    ''' status, quantity, price, cost, origin text and the joined discount text.
    ''' </summary>
    Function xLoadOrcProd()
        dataTable3.Clear()
        Dim Exito
        Dim mIte
        mIte = XUSE(fPCFITE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFITE2"))
        ' The cutoff goes through DTOS, and the filter applies DTOS to I_DATE, so both sides of
        ' the text comparison are built the same way. Because the test is a strict ">", a quote
        ' dated exactly 180 days ago is left out.
        Dim xData As String = DTOS(DateAdd(DateInterval.Day, -180, Today))
        sx_SetFilter("DTOS(I_DATE) > '" & xData & "'")
        Exito = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Select(mIte)
        sx_SetDeleted(-1)
        ' Unlike the order loaders, the PCFITE2 seek uses the bare product code with no "A"
        ' prefix.
        sx_Seek(mProduct)

        While sx_Eof() = False And Trim(sx_GetString("I_PRODUCT")) = mProduct

            Dim xDesc1 As Double = sx_GetDouble("I_DESCT")
            Dim xDesc2 As Double = sx_GetDouble("I_DESCT2")
            Dim xDesc3 As Double = sx_GetDouble("I_DESCT3")
            Dim xDesc4 As Double = sx_GetDouble("I_DESCT4")
            Dim xDesco As String = ""
            ' The discounts are joined with "+", for example 10, 0, 5, 0 gives "10.0+5.0". When
            ' the first discount is zero and a later one is not, the text has no leading "+", for
            ' example "5.0".
            If xDesc1 <> 0 Then xDesco = Trim(Format(xDesc1, "#0.0"))
            If xDesc2 <> 0 Then xDesco = xDesco & "+" & Trim(Format(xDesc2, "#0.0"))
            If xDesc3 <> 0 Then xDesco = xDesco & "+" & Trim(Format(xDesc3, "#0.0"))
            If xDesc4 <> 0 Then xDesco = xDesco & "+" & Trim(Format(xDesc4, "#0.0"))
            If Mid(xDesco, 1, 1) = "+" Then xDesco = Mid(xDesco, 2)
            'OrcData
            Dim xClient As String
            xClient = sx_GetString("I_CLIENT")
            sx_Select(Exito)
            sx_Seek(xClient)
            Dim xName As String
            If sx_Eof() Then xName = "???" Else xName = sx_GetString("C_NAME")
            sx_Select(mIte)

            Dim row As DataRow = dataTable3.NewRow()
            row("Data") = xx_GetDateString("I_DATE")
            row("Orçamento") = sx_GetString("I_ORCAM")
            row("Cliente") = sx_GetString("I_CLIENT")
            row("Nome") = xName
            row("Sit") = sx_GetString("I_STATUS")
            row("Quantidade") = Format(sx_GetDouble("I_QUANT"), "###,###,###")
            ' Price and cost use "0.00" at the end, so a zero price still shows as 0.00, unlike
            ' the quantity column.
            row("Preço") = Format(sx_GetDouble("I_UNIT"), "###,###,##0.00")
            row("Custo") = Format(sx_GetDouble("I_CUSTO"), "###,###,##0.00")
            row("Origem") = sx_GetString("I_OBS")
            row("Desconto") = xDesco

            dataTable3.Rows.Add(row)

            sx_Skip(1)
        End While

        sx_CloseAll()

        GridOrc.DataSource = dataTable3


    End Function

    ''' <summary>
    ''' Fills the movements grid for mProduct over the last 180 days. It skips movements whose
    ''' status is "D", runs xCalcItem on each remaining one and shows the client name. When xPos is
    ''' "final", it sets the active row so the last 15 rows follow it.
    ''' </summary>
    Function xShowTrans(ByVal xPos As String) 'posiciona no final 
        Dim Exito
        Dim xCliente
        Dim xCliente2
        Dim xTaxa
        Dim xBonus
        Cursor.Current = Cursors.WaitCursor
        dataTable4.Clear()
        mMov = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV3"))
        Dim xData As String = DTOS(DateAdd(DateInterval.Day, -180, Today))
        ' Keeps movements of type '2' whose document type text occurs inside 'FCD$' under the
        ' xBase "$" substring test, plus the same 180-day cutoff as the quotes.
        sx_SetFilter("DTOS(A_DATE) > '" & xData & "' .AND. A_TYPE = '2' .AND. A_DOC_TP $ 'FCD$'")
        sx_GoTop()


        Exito = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        ' The filter and PCFMOV3 order were set on the movement area before NORVALIA was opened.
        ' Reselecting mMov makes the seek run on movements.
        sx_Select(mMov)
        sx_Seek(mProduct)


        ' Stops at the first movement for a different product or at end of file.
        While Trim(sx_GetString("A_PRODUCT")) = mProduct = True And Not sx_Eof()

            mStatus = sx_GetString("A_STSTUS")
            ' Movements whose status field is "D" add no row.
            If mStatus <> "D" Then ' só é invoiced se for faturável
                mType = sx_GetString("A_TYPE")
                mDocTp = sx_GetString("A_DOC_TP")
                xCliente = sx_GetString("A_CLIENT")
                mQuant = sx_GetDouble("A_QUANT")
                mUnit = sx_GetDouble("A_UNIT")
                mDesct1 = sx_GetDouble("A_DESCT")
                mDesct2 = sx_GetDouble("A_DESCT2")
                mDesct3 = sx_GetDouble("A_DESCT3")
                mDesct4 = sx_GetDouble("A_DESCT4")
                xBonus = sx_GetDouble("A_BONUS1")
                xTaxa = sx_GetString("A_IVA_TP")
                mTaxaIva = sx_GetInteger("A_IVA")
                mMoeda = sx_GetString("A_MOEDA")
                mCambio = sx_GetDouble("A_CAMBIO")

                ' The discounts, VAT type and rate, currency and exchange rate are passed exactly
                ' as read. The "Valor" column below shows mLiq as it stands after this call.
                xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, xTaxa, mTaxaIva, mMoeda, mCambio)

                sx_Select(Exito)
                sx_Seek(xCliente)
                ' A client code not found in NORVALIA leaves the name blank here, while the order
                ' and quote grids show "???".
                If Not sx_Eof() Then xCliente2 = sx_GetString("C_NAME") Else xCliente2 = ""
                sx_Select(mMov)

                Dim row As DataRow = dataTable4.NewRow()
                row("Data") = xx_GetDateString("A_DATE")
                row("Doc") = mDocTp
                row("Cliente/Forn") = xCliente
                row("Nome") = xCliente2
                row("Documento") = sx_GetString("A_NUMBER")
                row("Quant") = Format(mQuant, "###,###,##0")
                row("Unit") = Format(mUnit, "###,##0.00000")
                row("Desc1") = Format(mDesct1, "##0.0")
                row("Desc2") = Format(mDesct2, "##0.0")
                row("Desc3") = Format(mDesct3, "##0.0")
                row("Desc4") = Format(mDesct4, "##0.0")
                row("Valor") = Format(mLiq, "###,###,##0.00")
                dataTable4.Rows.Add(row)

            End If
            sx_Skip(1)
        End While
        sx_CloseAll()

        GridMov.DataSource = dataTable4

        ' The first row is made active whenever any rows exist. An empty grid keeps no active row.
        If GridMov.Rows.Count > 0 Then GridMov.ActiveRow = GridMov.Rows(0)
        'determina se no final fica 15 linhas no grid (visual)
        If xPos = "final" Then
            Dim rowCount
            rowCount = GridMov.Rows.Count
            ' Only lists longer than 20 rows are moved. With 30 rows, row index 15 becomes active,
            ' so rows 15 to 29 (the last 15) follow it. With 20 rows or fewer, the first row stays
            ' active.
            If rowCount > 20 Then
                Dim row As UltraGridRow = Me.GridMov.Rows(rowCount - 15)
                GridMov.ActiveRow = row
            End If
        End If

        Cursor.Current = Cursors.Default
        Return True

    End Function

    ''' <summary>
    ''' Each click switches the movements band between the normal row layout and a card layout. In
    ''' card layout each movement is one 400-wide card titled by its "Doc" value, with 120-wide
    ''' labels.
    ''' </summary>
    Private Sub npMov_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles npMov.Click
        If GridMov.DisplayLayout.Bands(0).CardView = True Then
            GridMov.DisplayLayout.Bands(0).CardView = False
        Else
            GridMov.DisplayLayout.Bands(0).CardView = True
            GridMov.DisplayLayout.Bands(0).CardSettings.Style = Infragistics.Win.UltraWinGrid.CardStyle.MergedLabels

            GridMov.DisplayLayout.Bands(0).CardSettings.CaptionField = "Doc"
            GridMov.DisplayLayout.Bands(0).CardSettings.ShowCaption = True
            GridMov.DisplayLayout.Bands(0).CardSettings.LabelWidth = 120

            GridMov.DisplayLayout.Bands(0).CardSettings.Width = 400

            'forces the cards to wrap left to right
            'Set the band's CardSettings.MaxCardAreaCols as 1 to get only a single column to the cards
            GridMov.DisplayLayout.Bands(0).CardSettings.MaxCardAreaCols = 1
        End If
    End Sub

    Private Sub NicePanel00_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NicePanel00.Click

    End Sub
End Class
