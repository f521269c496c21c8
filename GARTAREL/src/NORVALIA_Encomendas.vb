' Shows one client's order lines in a grid and the full detail of the selected line, and prints
' the client's outstanding lines through a report. The client comes from the record at mPointerP2
' in the fNORVALIA file. xShowEncs reads that client's lines from fPCFICL into dataTable1, and
' activating a grid row reloads that line by its record number to fill the detail panel. The
' previous and next buttons move mPointerP2 through fNORVALIA and reload everything. Printing
' builds a temporary DBF with xCriaTempFile, fills it with xExtraiDados using the global
' mPrtFilter, and then hands the shared report globals to the CRPrint form.
Imports System
Imports System.Data
Imports System.Math
Imports Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Public Class NORVALIA_Encomendas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Language-specific header prefix, set once in Load and reused by the previous and next
    ''' buttons, so those handlers depend on Load having run first.
    ''' </summary>
    Private mMsg As String
    Dim w_file As String
    Dim mIvaTp As String
    ''' <summary>
    ''' Backing table for UltraGrid1, created once per form and cleared on each reload. Its columns
    ''' are added without a type, so each one holds String and numbers are stored already formatted.
    ''' </summary>
    Dim dataTable1 As New DataTable("Orders")


    ''' <summary>
    ''' Builds the grid columns, reads the current client from fNORVALIA at mPointerP2, sets the
    ''' header and loads that client's orders.
    ''' </summary>
    Private Sub NORVALIA_Encomendas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        set_prompts(mLang)

        dataTable1.Columns.Add("EncNum")
        dataTable1.Columns.Add("Sit")
        dataTable1.Columns.Add("Product")
        dataTable1.Columns.Add("ProdName")
        dataTable1.Columns.Add("DateEnc")
        dataTable1.Columns.Add("DatePrev")
        dataTable1.Columns.Add("Embala")
        dataTable1.Columns.Add("QuantEnc")
        dataTable1.Columns.Add("QuantEnt")
        dataTable1.Columns.Add("Unit")
        dataTable1.Columns.Add("Atrazo")
        dataTable1.Columns.Add("Falta")
        dataTable1.Columns.Add("Liq")
        ' Recno keeps the fPCFICL record number so a grid row can be traced back to its source
        ' record in AfterRowActivate.
        dataTable1.Columns.Add("Recno")

        ' le os dados relatives ao cliente

        XUSE(fNORVALIA, "SHARE")
        sx_Go(mPointerP2)
        zCliCode = sx_GetString("C_CLIENT")
        zCliName = sx_GetString("C_NAME")
        sx_Close()

        '  Altera o nome para cliente actual
        mMsg = xLang("Encomendas para o Cliente ", "Orders for Client ", "Pedidos para el Cliente ", "???")
        NicePanel6.HeaderText = mMsg & Trim(zCliCode) & " - " & Trim(zCliName)
        ' Selects the radio button that lets lines with any packaging through before the grid is
        ' filled.
        rb1.Checked = True

        If mSmallScreen Then Me.WindowState = FormWindowState.Maximized
        xShowEncs()

    End Sub

    ''' <summary>
    ''' Reloads dataTable1 with the current client's order lines, filtered by pending status (sAll)
    ''' and by the first letter of the packaging code (rb1–rb4). It also sums the net value of
    ''' pending lines into sTotPend. It uses the shared xCalcItem globals and leaves them holding
    ''' the values of the last line read.
    ''' </summary>
    Function xShowEncs()

        Cursor.Current = Cursors.WaitCursor

        ' Limpa o DataTable
        dataTable1.Clear()

        XUSE(fPCFICL, "SHARE")
        ' With sAll unchecked, the PCFICL4 order is sought with "A" in front of the client code,
        ' so the scan starts at that client's status-A lines. Otherwise PCFICL3 is sought by
        ' client code alone, which reaches all of the client's lines.
        If sAll.Checked = False Then
            sx_SetOrder(sx_TagArea("PCFICL4"))
            sx_Seek("A" & zCliCode)
        Else
            sx_SetOrder(sx_TagArea("PCFICL3"))
            sx_Seek(zCliCode)
        End If

        Dim mTotPend As Double = 0
        ' The scan stops at the first record of another client or at end of file, so the seek
        ' above must put the pointer at this client's first line.
        Do While sx_GetString("I_CLIENT") = zCliCode And Not sx_Eof()
            Dim mRow As DataRow = dataTable1.NewRow()

            mStatus = sx_GetString("I_STATUS")

            Dim mEmbala = sx_GetString("I_EMBALA")
            Dim mPasssa As Object = False
            ' rb1 lets every line through. rb2, rb3 and rb4 let through only packaging codes that
            ' start with B, P or R respectively.
            If rb1.Checked = True Then
                mPasssa = True
            ElseIf rb2.Checked = True Then
                If Mid(mEmbala, 1, 1) = "B" Then mPasssa = True
            ElseIf rb3.Checked = True Then
                If Mid(mEmbala, 1, 1) = "P" Then mPasssa = True
            ElseIf rb4.Checked = True Then
                If Mid(mEmbala, 1, 1) = "R" Then mPasssa = True
            End If

            If mPasssa = True Then

                mQuant = sx_GetDouble("I_QUANT")
                Dim mEntregue = sx_GetDouble("I_ENTREGUE")
                ' Quantity still missing. For example, 1000 ordered with 400 delivered gives 600.
                Dim mFalta = mQuant - mEntregue

                Dim mDate = xx_GetDateString("I_DATE")
                Dim mDatePrev = xx_GetDateString("I_PREVISTA")
                ' Days from the order date to the predicted date. A predicted date ten days after
                ' the order date gives 10, and one that falls before the order date gives a
                ' negative number.
                Dim mAtraso = DateDiff(DateInterval.Day, CDate(mDate), CDate(mDatePrev))
                mUnit = sx_GetDouble("I_UNIT")
                mDesct1 = sx_GetDouble("I_DESCT")
                mDesct2 = sx_GetDouble("I_DESCT2")
                mDesct3 = sx_GetDouble("I_DESCT3")
                mDesct4 = sx_GetDouble("I_DESCT4")
                mIvaTp = sx_GetString("I_IVA_TP")
                mTaxaIva = sx_GetDouble("I_IVA")
                mMoeda = sx_GetString("I_MOEDA")
                mCambio = sx_GetDouble("I_CAMBIO")
                ' The price is calculated on the missing quantity, not the ordered one, so mLiq
                ' and the Liq column are the net value still to deliver.
                xCalcItem(mFalta, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)
                ' Only status-A lines add to the pending total, even when sAll shows every line.
                If mStatus = "A" Then mTotPend = mTotPend + mLiq

                If Trim(mContrib) = "502884347" Then  ' Se Espanha multiplica preço por 1000
                    mUnitAfterDiscount = mUnitAfterDiscount * 1000
                End If

                mRow("EncNum") = sx_GetString("I_NUMBER")
                mRow("Sit") = mStatus
                mRow("Product") = sx_GetString("I_PRODUCT")
                mRow("ProdName") = sx_GetString("I_DESC_1")
                mRow("DateEnc") = xx_GetDateString("I_DATE")
                mRow("DatePrev") = xx_GetDateString("I_PREVISTA")
                mRow("Embala") = sx_GetString("I_EMBALA")
                ' A "#"-only format prints nothing for zero, so a fully delivered line shows a
                ' blank Falta instead of 0.
                mRow("QuantEnc") = Format(mQuant, "###,###,###")
                mRow("QuantEnt") = Format(mEntregue, "###,###,###")
                mRow("Falta") = Format(mFalta, "###,###,###")
                mRow("Atrazo") = Format(mAtraso, "##,###")

                ' Two decimals when mDec is 2 or when the contributor matches the scaled case
                ' above. Otherwise five decimals, for prices below one cent.
                If mDec = 2 Or Trim(mContrib) = "502884347" Then
                    mRow("Unit") = Format(mUnitAfterDiscount, "##,###,##0.00")
                Else
                    mRow("Unit") = Format(mUnitAfterDiscount, "###,##0.00000")
                End If
                mRow("Liq") = Format(mLiq, "###,###,##0.00")
                mRow("Recno") = sx_RecNo()

                dataTable1.Rows.Add(mRow)

            End If

            ' After moving to the next record, the status check below runs on that new record, not
            ' on the one just added.
            sx_Skip(1)

            ' So mostra pendentes

            If sAll.Checked = False Then
                If sx_GetString("I_STATUS") <> "A" Then
                    ' In pending-only mode the first non-A record ends the listing. Going to the
                    ' bottom and skipping once forces Eof, so the loop condition fails.
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If

        Loop

        sx_CloseAll()

        sTotPend.Text = Format(mTotPend, "###,###,##0.00 €")

        ' Rebinding raises grid events. Activating the first row fills the detail panel through
        ' AfterRowActivate. An empty result leaves the panel untouched.
        UltraGrid1.DataSource = dataTable1
        If UltraGrid1.Rows.Count > 0 Then
            UltraGrid1.ActiveRow = UltraGrid1.Rows(0)
        End If

        Cursor.Current = Cursors.Default

        Return True

    End Function

    ''' <summary>
    ''' Escape closes the form by disposing it.
    ''' </summary>
    Private Sub NORVALIA_Encomendas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        btnReturn.Enabled = False
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Moves to the previous client in fNORVALIA, using the order chosen by mSeqP, and reloads the
    ''' form for that client.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        XUSE(fNORVALIA, "SHARE")
        ' mSeqP 1 to 3 selects the NORVALIA1 to NORVALIA3 order. Any other value keeps whatever
        ' order the file opens with.
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("NORVALIA1"))
            Case 2
                sx_SetOrder(sx_TagArea("NORVALIA2"))
            Case 3
                sx_SetOrder(sx_TagArea("NORVALIA3"))
        End Select

        sx_Go(mPointerP2)
        sx_Skip(-1)

        ' At the first record the pointer and the current client stay unchanged and only a message
        ' is shown.
        If sx_Bof() Then
            sx_Close()
            MsgBox(xLang("Inicio do Ficheiro", "Beginning of File", "Inicio del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If

        ' The new position is stored globally, so the next or previous move continues from here.
        mPointerP2 = sx_RecNo()

        sx_Close()

        ' Carrega codigo cliente ANTERIOR

        XUSE(fNORVALIA, "SHARE")
        sx_Go(mPointerP2)
        zCliCode = sx_GetString("C_CLIENT")
        zCliName = sx_GetString("C_NAME")
        sx_Close()

        'Limpa todos os dados antes do novo processamento
        xClearData()

        NicePanel6.HeaderText = mMsg & Trim(zCliCode) & " - " & Trim(zCliName)
        xShowEncs()
    End Sub

    ''' <summary>
    ''' Mirror of btnPrev_Click: it moves one record forward and stops with a message at end of
    ''' file.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        XUSE(fNORVALIA, "SHARE")
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("NORVALIA1"))
            Case 2
                sx_SetOrder(sx_TagArea("NORVALIA2"))
            Case 3
                sx_SetOrder(sx_TagArea("NORVALIA3"))
        End Select

        sx_Go(mPointerP2)
        sx_Skip(1)

        If sx_Eof() Then
            sx_Close()
            MsgBox(xLang("Fim do Ficheiro", "End of File", "Fin del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If

        mPointerP2 = sx_RecNo()

        sx_Close()

        XUSE(fNORVALIA, "SHARE")
        sx_Go(mPointerP2)
        zCliCode = sx_GetString("C_CLIENT")
        zCliName = sx_GetString("C_NAME")
        sx_Close()

        'Limpa todos os dados antes do novo processamento
        xClearData()

        NicePanel6.HeaderText = mMsg & Trim(zCliCode) & " - " & Trim(zCliName)
        xShowEncs()
    End Sub

    ''' <summary>
    ''' Fills the detail panel from the fPCFICL record stored in the active row's Recno cell. The
    ''' record is reread instead of the formatted grid text being parsed.
    ''' </summary>
    Private Sub UltraGrid1_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterRowActivate

        If UltraGrid1.Rows.Count > 0 Then
            mIclRec = UltraGrid1.ActiveRow.Cells("Recno").Value

            XUSE(fPCFICL, "SHARE")
            sx_Go(mIclRec)
            Dim mEncNumb = sx_GetString("I_NUMBER")
            ' zCliCode is reloaded from the line itself, so it matches the record shown.
            zCliCode = sx_GetString("I_CLIENT")
            mStatus = sx_GetString("I_STATUS")
            mProduct = sx_GetString("I_PRODUCT")
            mQuant = sx_GetDouble("I_QUANT")
            mUnit = sx_GetDouble("I_UNIT")
            mDesct1 = sx_GetDouble("I_DESCT")
            mDesct2 = sx_GetDouble("I_DESCT2")
            mDesct3 = sx_GetDouble("I_DESCT3")
            mDesct4 = sx_GetDouble("I_DESCT4")
            mIvaTp = sx_GetString("I_IVA_TP")
            mTaxaIva = sx_GetDouble("I_IVA")
            mMoeda = sx_GetString("I_MOEDA")
            mCambio = sx_GetDouble("I_CAMBIO")
            ' Unlike the grid, this calculation uses the full ordered quantity. The net, VAT and
            ' total values here cover the whole line, while the grid's Liq covers only the missing
            ' part.
            xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)

            Dim mTitle = Trim(sx_GetString("I_PRODUCT")) & " - " & Trim(sx_GetString("I_DESC_1"))
            NicePanel1.HeaderText = mTitle
            sProduct.Text = mProduct

            sDesc1.Text = sx_GetString("I_DESC_1")
            sDesc2.Text = sx_GetString("I_DESC_2")
            sDesc3.Text = sx_GetString("I_DESC_3")
            sDesc4.Text = sx_GetString("I_DESC_4")
            sQuant.Text = mQuant
            sUn.Text = sx_GetString("I_UN")
            sEmbala.Text = sx_GetString("I_EMBALA")

            Dim mLiqUnit As Double
            ' Net unit price is the line net divided by the quantity. A zero quantity gives 0
            ' instead of a division error.
            If mQuant <> 0 Then
                mLiqUnit = mLiq / mQuant
            Else
                mLiqUnit = 0
            End If

            ' Lines flagged "K" show prices per thousand units. A unit price of 0.0125 is shown as
            ' 12.50.
            If sx_GetString("I_KM") = "K" Then
                sKm.Checked = True

                sUnit.Text = Format(mUnit * 1000, "###,###,##0.00")
                sCusto.Text = Format(sx_GetDouble("I_CUSTO") * 1000, "###,###,##0.00")
                sUnit2.Text = Format(mLiqUnit * 1000, "###,###,##0.00")
            Else
                sKm.Checked = False

                ' Without the K flag, mDec picks two or five decimals, as the grid's Unit column
                ' does.
                If mDec = 2 Then
                    sUnit.Text = Format(mUnit, "###,###,##0.00")
                    sCusto.Text = Format(sx_GetDouble("I_CUSTO"), "###,###,##0.00")
                    sUnit2.Text = Format(mLiqUnit, "###,###,##0.00")
                Else
                    sUnit.Text = Format(mUnit, "###,###,##0.00000")
                    sCusto.Text = Format(sx_GetDouble("I_CUSTO"), "###,###,##0.00000")
                    sUnit2.Text = Format(mLiqUnit, "###,###,##0.00000")
                End If

            End If

            sDesct1.Text = mDesct1
            sDesct2.Text = mDesct2
            sDesct3.Text = mDesct3
            sDesct4.Text = mDesct4
            sTaxaIVA.Text = mTaxaIva
            sTaxaIVA.Text = sx_GetDouble("I_IVA")
            ' The IVA type checkbox is ticked only when the line's type is "-".
            If sx_GetString("I_IVA_TP") = "-" Then
                sIvaTp.Checked = True
            Else
                sIvaTp.Checked = False
            End If
            sRemarks.Text = sx_GetString("I_REMARKS")
            sDoc.Text = sx_GetString("I_DOC")
            sDocDt.Text = xx_GetDateString("I_DOC_DT")
            sEncDt.Text = xx_GetDateString("I_DATE")
            sPrevDt.Text = xx_GetDateString("I_PREVISTA")
            Dim mEntregue = sx_GetDouble("I_ENTREGUE")
            sEntregue.Text = Format(mEntregue, "###,###,##0")
            Dim mFalta = mQuant - mEntregue
            sFalta.Text = Format(mFalta, "###,###,##0")
            sLiq.Text = Format(mLiq, "###,###,##0.00")
            ' mIvaAmt and mValComIva are read straight after the xCalcItem call above, so that
            ' call has to stay before these lines.
            sIVAValue.Text = Format(mIvaAmt, "###,###,##0.00")
            sTotal.Text = Format(mValComIva, "###,###,##0.00")

            ' mIclRec ends up holding the record just shown, for use by other forms that read it.
            mIclRec = sx_RecNo()

            sx_Close()

        Else

            NicePanel1.HeaderText = ""

        End If

    End Sub

    ''' <summary>
    ''' Resets every detail control to empty text or zero. It runs before a client change, because
    ''' the new grid may have no row to overwrite them.
    ''' </summary>
    Function xClearData()
        sProduct.Text = ""
        sDesc1.Text = ""
        sDesc2.Text = ""
        sDesc3.Text = ""
        sDesc4.Text = ""
        sQuant.Text = 0
        sUn.Text = ""
        sEmbala.Text = ""
        sUnit.Text = 0
        sKm.Checked = False
        sDesct1.Text = 0
        sDesct2.Text = 0
        sDesct3.Text = 0
        sDesct4.Text = 0
        sTaxaIVA.Text = 0
        sCusto.Text = 0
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
    ''' Switching between pending-only and all lines reloads the grid with the other index and stop
    ''' rule.
    ''' </summary>
    Private Sub sAll_CheckedChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sAll.CheckedChanged
        xShowEncs()
    End Sub

    ''' <summary>
    ''' Sets the window title and label captions for language codes "p", "e" and "s". Any other code
    ''' leaves the designer captions as they are.
    ''' </summary>
    Function set_prompts(ByVal mLang As String)
        If mLang = "p" Then
            Me.Text = "Lasernet 2000 - Encomendas de Cliente"

            lQuant.Text = "Quantidade"
            lEmbala.Text = "Embalagem"
            lUnit.Text = "Unidades"
            lPrUnit.Text = "Preço Unit"
            lDesct.Text = "Descontos"
            lTaxaIva.Text = "Taxa de IVA"
            lCusto.Text = "Custo Unit"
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
            Me.Text = "Lasernet 2000 - Client Orders"

            lQuant.Text = "Quantity"
            lEmbala.Text = "Packaging"
            lUnit.Text = "Units"
            lPrUnit.Text = "Unit Price"
            lDesct.Text = "Discounts"
            lTaxaIva.Text = "VAT Rate"
            lCusto.Text = "Unit Cost"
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
            Me.Text = "Lasernet 2000 - Pedidos de Clientes"

            lQuant.Text = "Quantidade"
            lEmbala.Text = "Embalage"
            lUnit.Text = "Unidades"
            lPrUnit.Text = "Precio Unit"
            lDesct.Text = "Descuentos"
            lTaxaIva.Text = "Taxa de IVA"
            lCusto.Text = "Custo Unit"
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

    ''' <summary>
    ''' Closes this form and opens the NORVALIA_Ficha form as a modal dialog.
    ''' </summary>
    Private Sub btnFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFicha.Click

        btnFicha.Enabled = False
        Me.Dispose()
        Dim mForm = New NORVALIA_Ficha
        mForm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Prints the current client's outstanding lines. A filter is built, extracted into a temporary
    ''' DBF, and the shared report globals are set before the CRPrint form is opened.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The filter is in the DBF query syntax of sx_Query and keeps lines where the ordered
        ' quantity exceeds the delivered one.
        mPrtFilter = "I_QUANT-I_ENTREGUE > 0"
        ' The client code is cut to 8 characters, the width of the CLIENTE field, and its
        ' apostrophes are stripped so they can't end the quoted literal in the filter early.
        mPrtFilter = mPrtFilter & ".AND. I_CLIENT = '" & Replace(Mid(zCliCode, 1, 8), "'", "") & "'"
        mRepName = "Encomendas Pendentes"

        w_file = mTempFolder & "T0000L33"
        ' The file must exist and be indexed before xExtraiDados, which opens it exclusively and
        ' sets the TmpCdx1 order.
        xCriaTempFile(w_file)
        xExtraiDados()

        mReport = mPath8 & "CR_PCFL33.rpt"

        mSubRep = ""

        ' The filter is cleared only after extraction has consumed it, so it doesn't affect later
        ' queries that read mPrtFilter.
        mPrtFilter = ""

        mChangeSeq = True

        ' Verifica se o programa de report existe
        If Not IO.File.Exists(mReport) Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim mPrint As New CRPrint

        Dim mForm = New CRPrint
        mForm.ShowDialog()
        mForm.Dispose()
        mPrint.Dispose()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Sets fixed grid column widths and right-aligns the numeric text columns, which are stored as
    ''' strings.
    ''' </summary>
    Private Sub UltraGrid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid1.InitializeLayout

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
    ''' Deletes any previous temporary DBF and its CDX index, creates a new FoxPro-format table and
    ''' indexes it.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        '-----------------------------------------------------
        ' Criacao fisica do ficherio temporario
        '-----------------------------------------------------

        IO.File.Delete(w_file & ".DBF")
        Dim w_cdx = w_file & ".CDX"
        IO.File.Delete(w_cdx)

        ' Must equal the number of sx_CreateField calls below, which is 28. Adding a field means
        ' raising this count.
        Dim w_numflds As Integer = 28

        Dim nh = sx_CreateNew((w_file & ".DBF"), "Tmp", SDEFOX, w_numflds)

        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("DESC", "C", 40, 0)
        sx_CreateField("EMBALA", "C", 3, 0)
        sx_CreateField("KM", "C", 1, 0)
        sx_CreateField("DATA", "D", 8, 0)
        ' MES holds the year, a slash and the month number, which fits the width of 7.
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("PREVISTA", "D", 8, 0)
        sx_CreateField("MESPREV", "C", 7, 0)
        sx_CreateField("SIT", "C", 1, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("QUANT", "N", 12, 0)
        sx_CreateField("FALTA", "N", 12, 0)
        sx_CreateField("UNIT", "N", 15, 5)
        ' Two digits with no decimals, so whole VAT rates up to 99.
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
        '---------------------------------------------------------------------------

        Dim nh1 = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)

        ' Orders the table by client, then order date as a yyyymmdd string so text order is
        ' chronological, then product.
        Dim nh16 = sx_IndexTag(w_cdx, "TmpCdx1", "CLIENTE+DTOS(DATA)+PRODUTO", 0)

        sx_Close()

        Return True

    End Function

    ''' <summary>
    ''' Copies the fPCFICL lines that match mPrtFilter and the packaging radio buttons into the
    ''' temporary file. It adds the client name from fNORVALIA and computes net, VAT and total per
    ''' line.
    ''' </summary>
    Function xExtraiDados()

        ' EXTRAI DADOS CONFORME O SUMARIO 

        ' Percorre o ficheiro de cliente
        Dim w_fh1 = XUSE(fPCFICL, "SHARE")
        ' sx_Query applies mPrtFilter, so only lines with an outstanding quantity for the current
        ' client are visited.
        sx_SetOrder(sx_TagArea("PCFICL8"))
        Dim nh4 = sx_Query(mPrtFilter)
        Dim w_reccount1 = sx_RecCount()
        ' abre o temporario
        Dim w_fh2 = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        ' The client file is opened for name lookups. Its NORVALIA1 order is searched by client
        ' code.
        Dim w_fh3 = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1")) ' Cliente
        ' Opening the other files changes the selected work area, so the order-lines file is
        ' selected again before the scan starts.
        sx_Select(CInt(w_fh1))
        sx_GoTop()
        Dim w_recno1 = 0


        Do While Not sx_Eof()

            w_recno1 = w_recno1 + 1

            mStatus = sx_GetString("I_STATUS")
            mQuant = sx_GetDouble("I_QUANT")
            Dim mEntregue = sx_GetDouble("I_ENTREGUE")
            Dim mCliente = sx_GetString("I_CLIENT")
            mNumber = sx_GetString("I_NUMBER")
            mProduct = sx_GetString("I_PRODUCT")
            Dim mDescricao = sx_GetString("I_DESC_1")

            Dim mEmbala = sx_GetString("I_EMBALA")
            Dim mKm = sx_GetString("I_KM")

            ' garante q data esta com 8 bytes

            Dim mData As Date
            ' A date field whose first character is a space is treated as blank and replaced with
            ' xNodate, so CDate and the date fields get a valid value.
            If Mid(CStr(sx_GetString("I_DATE")), 1, 1) = Space(1) Then
                mData = CDate(xNodate)
            Else
                mData = xx_GetDateString("I_DATE")
            End If
            Dim mDataPr As Date
            If Mid(CStr(sx_GetString("I_PREVISTA")), 1, 1) = Space(1) Then
                mDataPr = CDate(xNodate)
            Else
                mDataPr = xx_GetDateString("I_PREVISTA")
            End If
            mVend = sx_GetString("I_VEND")

            Dim mFalta = mQuant - mEntregue
            mUnit = sx_GetDouble("I_UNIT")
            ' The VAT rate is read as an integer here, while the grid and detail panel read it as
            ' a double.
            mTaxaIva = sx_GetInteger("I_IVA")
            mDesct1 = sx_GetDouble("I_DESCT")
            mDesct2 = sx_GetDouble("I_DESCT2")
            mDesct3 = sx_GetDouble("I_DESCT3")
            mDesct4 = sx_GetDouble("I_DESCT4")
            mMoeda = sx_GetString("I_MOEDA")
            mCambio = sx_GetDouble("I_CAMBIO")


            mIvaTp = sx_GetString("I_IVA_TP")
            Dim mPass = "n"

            ' Same packaging rule as the grid, so the report matches the current radio button
            ' selection.
            If rb1.Checked = True Then
                mPass = "s"
            ElseIf rb2.Checked = True Then
                If Mid(mEmbala, 1, 1) = "B" Then mPass = "s"
            ElseIf rb3.Checked = True Then
                If Mid(mEmbala, 1, 1) = "P" Then mPass = "s"
            ElseIf rb4.Checked = True Then
                If Mid(mEmbala, 1, 1) = "R" Then mPass = "s"
            End If

            If mPass = "s" Then

                ' Acesso ao ficheiro de clientes  
                sx_Select(CInt(w_fh3))
                sx_Seek(mCliente)
                Dim mNome
                ' A client code with no record in fNORVALIA is written with an empty name instead
                ' of stopping the export.
                If Not sx_Eof() Then
                    mNome = sx_GetString("C_NAME")
                Else
                    mNome = ""
                End If
                sx_Select(CInt(w_fh2))
                sx_AppendBlank()
                sx_PutString("CLIENTE", mCliente)
                sx_PutString("NOME", mNome)
                sx_PutString("NUMERO", mNumber)
                sx_PutString("PRODUTO", mProduct)
                sx_PutString("DESC", mDescricao)
                sx_PutString("EMBALA", mEmbala)
                sx_PutString("KM", mKm)
                sx_PutDateString("DATA", CStr(mData))
                ' The month has no leading zero, so month 3 is written as the year followed by
                ' "/3".
                Dim mMes = Year(mData) & "/" & Month(mData)
                sx_PutString("MES", mMes)
                sx_PutDateString("PREVISTA", mDataPr)
                mMes = Year(mDataPr) & "/" & Month(mDataPr)
                sx_PutString("MESPREV", mMes)
                sx_PutString("SIT", mStatus)
                sx_PutString("VEND", mVend)
                sx_PutDouble("QUANT", mQuant)
                sx_PutDouble("FALTA", mQuant - mEntregue)
                sx_PutDouble("UNIT", mUnit)
                sx_PutDouble("TAXAIVA", mTaxaIva)
                sx_PutDouble("DESCT1", mDesct1)
                sx_PutDouble("DESCT2", mDesct2)
                sx_PutDouble("DESCT3", mDesct3)
                sx_PutDouble("DESCT4", mDesct4)
                sx_PutString("MOEDA", mMoeda)
                sx_PutDouble("CAMBIO", mCambio)
                ' For the "Pendentes" and "Atrazadas" functions the value covers only the missing
                ' quantity. Otherwise it covers the whole ordered quantity.
                If mFunction = "Pendentes" Or mFunction = "Atrazadas" Then
                    xCalcItem(mFalta, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)
                Else
                    xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)
                End If

                sx_PutDouble("LIQ", mLiq)
                ' VAT is rounded to cents. A net of 200 at rate 23 gives 46.00, and TOT becomes
                ' 246.00.
                Dim mIva = Round(mLiq * mTaxaIva / 100, 2)
                sx_PutDouble("IVA", mIva)
                sx_PutDouble("TOT", mLiq + mIva)
                sx_PutString("SIN", mContrib)
                sx_PutInteger("DEC", mDec)
                sx_Commit()

            End If
            ' The order-lines area is reselected before skipping, because the temporary and client
            ' areas were selected while the record was written.
            sx_Select(CInt(w_fh1))
            sx_Skip(1)
        Loop

        ' Fecha todos os ficheiros
        sx_CloseAll()

        Return True

    End Function

    ''' <summary>
    ''' Changing the packaging radio buttons reloads the grid with the new filter.
    ''' </summary>
    Private Sub rb1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb1.CheckedChanged, rb2.CheckedChanged, rb3.CheckedChanged
        xShowEncs()
    End Sub

End Class
'{THE END}
