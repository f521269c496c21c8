' Lists one supplier's product movement lines in a grid and shows the full detail of whichever
' line is active. Load fills the supplier combo, reads the supplier at Dranovik1.mPointerP2 into
' Dranovik2.zFornCode and zFornName, then calls xShowTrans. The Prev, Next and combo handlers move
' that pointer, refresh the same shared fields, clear the detail with xClearData and call
' xShowTrans again. xShowTrans fills dataTable1 from the fPCFMOV file and activates a row, and the
' row activation handler reopens that movement by the record number kept in the Recno column. Each
' handler that opens a file with XUSE closes it before returning.
Imports Apollo.ApolloAPI

''' <summary>
''' Shows the movement lines of one supplier: a grid of lines on top and, below it, the detail of
''' the active line. Which supplier is shown is decided by Dranovik1.mPointerP2, a record number in
''' the fPCFFOR file.
''' </summary>
Public Class PCFFOR_Transacções
    ''' <summary>
    ''' Backing table for UltraGrid1; its columns are added once in Load, and its rows are cleared
    ''' and refilled by each xShowTrans call.
    ''' </summary>
    Dim dataTable1 As New DataTable("Trans")
    Dim mMsg As String
    Dim w_file As String

#Region " INICIALIZAÇÔES "
    Private Sub PCFFOR_Transacções_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'DEFINE A DATA-GRID
        dataTable1.Columns.Add("Tipo")
        dataTable1.Columns.Add("Numero")
        dataTable1.Columns.Add("Data")
        dataTable1.Columns.Add("Sit")
        dataTable1.Columns.Add("Product")
        dataTable1.Columns.Add("ProdName")
        dataTable1.Columns.Add("ActStk")
        dataTable1.Columns.Add("Quant")
        dataTable1.Columns.Add("Unit")
        dataTable1.Columns.Add("Valor")
        dataTable1.Columns.Add("Recno")

        ' Fills the supplier combo with every fPCFFOR record in PCFFOR1 order, each item being the
        ' supplier code, a space and the name.
        sCode.Items.Clear()
        Dim w_cli As String
        XUSE(Dranovik1.fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            w_cli = sx_GetString("F_SUPPLIER") + " " + sx_GetString("F_NAME")
            sCode.Items.Add(w_cli)
            sx_Skip(1)
        Loop
        sx_Close()
        sCode.MaxDropDownItems = 30

        ' Reopens the file and jumps by record number, not by index, to the supplier chosen by the
        ' caller; zFornCode must be set here before xShowTrans, which seeks on it.
        XUSE(Dranovik1.fPCFFOR, "SHARE")
        sx_Go(Dranovik1.mPointerP2)
        Dranovik2.zFornCode = sx_GetString("F_SUPPLIER")
        Dranovik2.zFornName = sx_GetString("F_NAME")
        sx_Close()
        NicePanel6.HeaderText = Trim(Dranovik2.zFornCode) & " - " & Trim(Dranovik2.zFornName)

        If Dranovik1.mSmallScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        End If

        xShowTrans()

    End Sub

    ''' <summary>
    ''' Rebuilds the grid for the supplier in Dranovik2.zFornCode; it leaves the Dranovik1 line
    ''' fields holding the last line read, and callers ignore its True result.
    ''' </summary>
    Function xShowTrans()

        'LIMPA OS ITEMS NA GRID
        dataTable1.Clear()

        XUSE(Dranovik1.fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV7"))
        ' The seek key is "1" followed by the supplier code, and the loop stops at the first
        ' record whose type is not "1", whose client differs, or at end of file, so it reads only
        ' the contiguous block for this supplier under PCFMOV7.
        sx_Seek("1" & Dranovik2.zFornCode)
        Do While sx_GetString("A_TYPE") = "1" And sx_GetString("A_CLIENT") = Dranovik2.zFornCode And Not sx_Eof()

            Dim row As DataRow
            row = dataTable1.NewRow()

            Dim w_prod1 As Object
            Dim w_type As Object
            Dim w_prodName As Object
            Dim w_date As Object
            Dim w_ivaTp As Object

            Dranovik1.mProduct = sx_GetString("A_PRODUCT")
            Dranovik1.mStockTp = sx_GetString("A_STOCK_TP")
            w_prod1 = True
            ' Lines with a blank product are not added to the grid, but the cursor still advances
            ' at the bottom of the loop.
            If Trim(Dranovik1.mProduct) = "" Then
                w_prod1 = False
            End If
            If w_prod1 = True Then

                'DOC TP
                Dranovik1.mDocTp = sx_GetString("A_DOC_TP")
                ' Maps the one-letter document type to the short code shown in the Tipo column;
                ' any other letter shows "???".
                If Dranovik1.mDocTp = "F" Then
                    w_type = "FCT"
                ElseIf Dranovik1.mDocTp = "G" Then
                    w_type = "GR"
                ElseIf Dranovik1.mDocTp = "$" Then
                    'Faturação Simplificada com IVA incluido
                    w_type = "VD"
                ElseIf Dranovik1.mDocTp = "C" Then
                    'CRE = Correcções negativas a Crédito  
                    w_type = "CRE"
                ElseIf Dranovik1.mDocTp = "D" Then
                    'DEB = Correcções positivas a Debito
                    w_type = "DEB"
                ElseIf Dranovik1.mDocTp = "P" Then
                    w_type = "FPO"
                Else
                    w_type = "???"
                End If

                'NUM
                Dranovik1.mNumber = sx_GetString("A_NUMBER")

                'DESC1
                w_prodName = sx_GetString("A_DESC_1")

                'SIT
                Dranovik1.mStatus = sx_GetString("A_STATUS")

                'QUANT
                Dranovik1.mQuant = sx_GetDouble("A_QUANT")

                'DATE
                w_date = Dranovik4.xx_GetDateString("A_DATE")

                'UnitPrice
                Dranovik1.mUnit = sx_GetDouble("A_UNIT")

                'Descontos
                Dranovik1.mDesct1 = sx_GetDouble("A_DESCT")
                Dranovik1.mDesct2 = sx_GetDouble("A_DESCT2")
                Dranovik1.mDesct3 = sx_GetDouble("A_DESCT3")
                Dranovik1.mDesct4 = sx_GetDouble("A_DESCT4")

                'IVA
                w_ivaTp = sx_GetString("A_IVA_TP")
                Dranovik1.mTaxaIva = sx_GetDouble("A_IVA")

                'MOEDA
                Dranovik1.mMoeda = sx_GetString("A_MOEDA")

                'CAMBIO
                Dranovik1.mCambio = sx_GetDouble("A_CAMBIO")

                'CALCULA - CHAMA A SUBROTINA QUE FAZ OS CÀLCULOS
                Call Dranovik1.xCalcItem(Dranovik1.mQuant, Dranovik1.mUnit, Dranovik1.mDesct1, Dranovik1.mDesct2, Dranovik1.mDesct3, Dranovik1.mDesct4, w_ivaTp, Dranovik1.mTaxaIva, Dranovik1.mMoeda, Dranovik1.mCambio)

                ' The values placed in the row below, mUnitAfterDiscount and mLiq, are read from
                ' Dranovik1 as they stand after the xCalcItem call above. When mContrib, trimmed,
                ' equals this one value, the discounted unit price is shown multiplied by 1000, so
                ' 0.0125 would appear as 12.50.
                If Trim(Dranovik1.mContrib) = "502884347" Then

                    Dranovik1.mUnitAfterDiscount = Dranovik1.mUnitAfterDiscount * 1000.0

                End If

                row("Tipo") = w_type
                row("Numero") = Dranovik1.mNumber
                row("Data") = w_date
                row("Sit") = Dranovik1.mStatus
                row("Product") = Dranovik1.mProduct
                row("ProdName") = w_prodName
                row("ActStk") = Dranovik1.mStockTp
                ' Quantity is formatted with no decimals and thousands separators, so 1234.4 shows
                ' as 1,234.
                row("Quant") = Format(Dranovik1.mQuant, "###,###,##0")

                ' mDec selects the price precision: 2 gives two decimals and any other value gives
                ' five, so 1.23456 shows as 1.23 or 1.23456.
                If Dranovik1.mDec = 2 Then
                    row("Unit") = Format(Dranovik1.mUnitAfterDiscount, "##,###,##0.00")
                Else
                    row("Unit") = Format(Dranovik1.mUnitAfterDiscount, "###,##0.00000")
                End If
                row("Valor") = Format(Dranovik1.mLiq, "###,###,##0.00")
                ' Keeps the movement's physical record number so the detail handler can return to
                ' exactly this line.
                row("Recno") = sx_RecNo()

                dataTable1.Rows.Add(row)

            End If
            sx_Skip(1)

        Loop
        sx_CloseAll()

        UltraGrid1.DataSource = dataTable1
        ' With 1 to 9 rows the first row is activated; otherwise the row ten from the end is, so
        ' with 25 rows index 15 becomes active. Setting ActiveRow raises AfterRowActivate, which
        ' fills the detail panel; with no rows nothing is activated and the detail stays as it was
        ' left.
        If UltraGrid1.Rows.Count <> 0 Then
            If UltraGrid1.Rows.Count > 0 And UltraGrid1.Rows.Count < 10 Then
                UltraGrid1.ActiveRow = UltraGrid1.Rows(0)
            Else
                UltraGrid1.ActiveRow = UltraGrid1.Rows(UltraGrid1.Rows.Count - 10)
            End If

        End If

        Return True

    End Function

#End Region

#Region " KEY DOWN **************************************"
    Private Sub PCFFOR_Transacções_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Escape closes the form by disposing it.
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub
#End Region

#Region " TOOL BAR ************************************"
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' The button is disabled before the form is disposed so it cannot be clicked again.
        btnReturn.Enabled = False
        Me.Dispose()
    End Sub

#End Region

#Region " PREV *************************************"
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        'Atenção que a posição está no ficheiro temporário e não no principal
        XUSE(Dranovik1.fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Go(Dranovik1.mPointerP2)
        ' Steps one record back in PCFFOR1 order from the current supplier; at the beginning of
        ' the file the message is shown and mPointerP2, the grid and the detail are left
        ' unchanged.
        sx_Skip(-1)

        If sx_Bof() Then
            sx_Close()
            MsgBox(Dranovik1.xLang("Inicio do Ficheiro", "Beginning of File", "Inicio del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If

        Dranovik1.mPointerP2 = sx_RecNo()
        sx_Close()

        ' Reads the new supplier into the shared fields that xShowTrans uses.
        XUSE(Dranovik1.fPCFFOR, "SHARE")
        sx_Go(Dranovik1.mPointerP2)

        Dranovik2.zFornCode = sx_GetString("F_SUPPLIER")
        Dranovik2.zFornName = sx_GetString("F_NAME")

        sx_Close()

        'LIMPA OS DADOS ANTES DE MOSTRAR
        xClearData()

        ' The detail was cleared just above, so a supplier with no lines shows no line left over
        ' from the previous one; xShowTrans refills the detail if it activates a row.
        NicePanel6.HeaderText = Trim(Dranovik2.zFornCode) & " - " & Trim(Dranovik2.zFornName)

        xShowTrans()

    End Sub
#End Region

#Region " NEXT *************************************"
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        'Atenção que a posição está no fixeiro temporário e não no principal
        XUSE(Dranovik1.fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Go(Dranovik1.mPointerP2)
        ' Same steps as Prev but one record forward; at end of file nothing changes.
        sx_Skip(1)

        If sx_Eof() Then
            sx_Close()
            MsgBox(Dranovik1.xLang("Fim do Ficheiro", "End of File", "Fin del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If

        Dranovik1.mPointerP2 = sx_RecNo()
        sx_Close()

        XUSE(Dranovik1.fPCFFOR, "SHARE")
        sx_Go(Dranovik1.mPointerP2)

        Dranovik2.zFornCode = sx_GetString("F_SUPPLIER")
        Dranovik2.zFornName = sx_GetString("F_NAME")

        sx_Close()

        'LIMPA OS DADOS ANTES DE MOSTRAR
        xClearData()

        NicePanel6.HeaderText = Trim(Dranovik2.zFornCode) & " - " & Trim(Dranovik2.zFornName)

        xShowTrans()


    End Sub

#End Region

#Region " UltraGrid1_AfterRowActivate *************************************"
    Private Sub UltraGrid1_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterRowActivate
        Dim w_type As Object
        Dim w_prod1 As Object
        Dim w_sit As Object

        ' Guards the empty grid, where there is no active row to read.
        If UltraGrid1.Rows.Count <= 0 Then
            Exit Sub
        End If
        ' Recno from the active row is the fPCFMOV record to reload; the line is read again from
        ' the file rather than from the grid cells.
        Dranovik1.mMovRec = UltraGrid1.ActiveRow.Cells("Recno").Value

        XUSE(Dranovik1.fPCFMOV, "SHARE")
        sx_Go(Dranovik1.mMovRec)

        Dranovik1.mDocTp = sx_GetString("A_DOC_TP")
        ' Uses full document names for the group box caption; unlike the grid codes, "T" has its
        ' own label here, and "$" shares the "Fatura" label with "F".
        If Dranovik1.mDocTp = "F" Then
            w_type = "Fatura"
        ElseIf Dranovik1.mDocTp = "G" Then
            w_type = "Guia de Remessa"
        ElseIf Dranovik1.mDocTp = "$" Then
            'Faturação Simplificada com IVA incluido
            w_type = "Fatura"
        ElseIf Dranovik1.mDocTp = "C" Then
            'CRE = Correcções negativas a Crédito  
            w_type = "Nota de Crédito"
        ElseIf Dranovik1.mDocTp = "D" Then
            'DEB = Correcções positivas a Debito
            w_type = "Nota de Débito"
        ElseIf Dranovik1.mDocTp = "P" Then
            'PRO = Faturas Proforma
            w_type = "Fatura Proforma"
        ElseIf Dranovik1.mDocTp = "T" Then
            w_type = "Guia de Transporte"
        Else
            w_type = "???"
        End If
        GroupBox3.Text = w_type

        'NUM
        w_prod1 = sx_GetString("A_NUMBER")

        'CLIENT
        Dranovik2.zFornCode = sx_GetString("A_CLIENT")

        'SIT
        Dranovik1.mStatus = sx_GetString("A_STATUS")

        'PRODUCT
        Dranovik1.mProduct = sx_GetString("A_PRODUCT")

        'QUANT
        Dranovik1.mQuant = sx_GetDouble("A_QUANT")

        'UNIT PRICE
        Dranovik1.mUnit = sx_GetDouble("A_UNIT")

        'Descontos
        Dranovik1.mDesct1 = sx_GetDouble("A_DESCT")
        Dranovik1.mDesct2 = sx_GetDouble("A_DESCT2")
        Dranovik1.mDesct3 = sx_GetDouble("A_DESCT3")
        Dranovik1.mDesct4 = sx_GetDouble("A_DESCT4")

        'IVA
        w_prod1 = sx_GetString("A_IVA_TP")
        ' w_prod1 now holds the VAT type read just above, and that is the value passed to
        ' xCalcItem as the VAT type argument.
        Dranovik1.mTaxaIva = sx_GetDouble("A_IVA")

        'MOEDA
        Dranovik1.mMoeda = sx_GetString("A_MOEDA")

        'CAMBIO
        Dranovik1.mCambio = sx_GetDouble("A_CAMBIO")

        'CALCULA - CHAMA A SUBROTINA QUE FAZ OS CÀLCULOS
        Call Dranovik1.xCalcItem(Dranovik1.mQuant, Dranovik1.mUnit, Dranovik1.mDesct1, Dranovik1.mDesct2, Dranovik1.mDesct3, Dranovik1.mDesct4, w_prod1, Dranovik1.mTaxaIva, Dranovik1.mMoeda, Dranovik1.mCambio)

        'DESC1
        w_sit = Trim(sx_GetString("A_PRODUCT")) + " - " + Trim(sx_GetString("A_DESC_1"))
        NicePanel1.HeaderText = w_sit

        sProduct.Text = Dranovik1.mProduct
        sDesc1.Text = sx_GetString("A_DESC_1")
        sDesc2.Text = sx_GetString("A_DESC_2")
        sDesc3.Text = sx_GetString("A_DESC_3")
        sDesc4.Text = sx_GetString("A_DESC_4")

        'QUANT
        sQuant.Text = CStr(Dranovik1.mQuant)
        sUn.Text = sx_GetString("A_UN")

        Dim w_UnitaCM As Double
        ' Effective unit price is the net amount divided by the quantity, so a net of 150.00 over
        ' 4 units gives 37.50; a zero quantity shows 0 instead of dividing by zero.
        If Dranovik1.mQuant <> 0 Then
            w_UnitaCM = Dranovik1.mLiq / Dranovik1.mQuant
        Else
            w_UnitaCM = 0
        End If

        ' When A_KM is "K", the unit price, cost and effective unit price are shown per thousand,
        ' multiplied by 1000 and with two decimals, so 0.0125 shows as 12.50; otherwise mDec picks
        ' two or five decimals as in the grid.
        If sx_GetString("A_KM") = "K" Then
            sKm.Checked = True
            sUnit.Text = Format(Dranovik1.mUnit * 1000.0, "###,###,##0.00")
            sCusto.Text = Format(sx_GetDouble("A_CUSTO") * 1000.0, "###,###,##0.00")
            sUnit2.Text = Format(w_UnitaCM * 1000.0, "###,###,##0.00")
        Else
            sKm.Checked = False
            If Dranovik1.mDec = 2 Then
                sUnit.Text = Format(Dranovik1.mUnit, "###,###,##0.00")
                sCusto.Text = Format(sx_GetDouble("A_CUSTO"), "###,###,##0.00")
                sUnit2.Text = Format(w_UnitaCM, "###,###,##0.00")
            Else
                sUnit.Text = Format(Dranovik1.mUnit, "###,###,##0.00000")
                sCusto.Text = Format(sx_GetDouble("A_CUSTO"), "###,###,##0.00000")
                sUnit2.Text = Format(w_UnitaCM, "###,###,##0.00000")
            End If
        End If

        sDesct1.Text = CStr(Dranovik1.mDesct1)
        sDesct2.Text = CStr(Dranovik1.mDesct2)
        sDesct3.Text = CStr(Dranovik1.mDesct3)
        sDesct4.Text = CStr(Dranovik1.mDesct4)

        sTaxaIVA.Text = CStr(Dranovik1.mTaxaIva)

        sTaxaIVA.Text = CStr(sx_GetDouble("A_IVA"))

        'IvaTp
        If sx_GetString("A_IVA_TP") = "-" Then
            sIvaTp.Checked = True
        Else
            sIvaTp.Checked = False
        End If

        sMoeda.Text = sx_GetString("A_MOEDA")
        sCambio.Text = Format(sx_GetDouble("A_CAMBIO"), "###,###,##0.00000")

        'CODIGOS
        'Encomenda
        sEnc.Text = sx_GetString("A_ENCNUM")
        sObra.Text = sx_GetString("A_OBRA")
        sArm.Text = sx_GetString("A_LOC")
        sCliEnc.Text = sx_GetString("A_CLIENC")
        sEncLin.Text = sx_GetString("A_ENCLIN")
        sVend.Text = sx_GetString("A_VEND")

        'Linha de Negócio 
        sLinha.Text = sx_GetString("A_LINHA")
        sClass.Text = sx_GetString("A_CLASS")
        sGrupo.Text = sx_GetString("A_GRUPO")

        'LIQUIDO
        sLiq.Text = Format(Dranovik1.mLiq, "###,###,##0.00")

        'VALOR do IVA
        sIVAValue.Text = Format(Dranovik1.mIvaAmt, "###,###,##0.00")

        'VALOR TOTAL
        sTotal.Text = Format(Dranovik1.mValComIva, "###,###,##0.00")

        ' mMovRec is set again from the cursor before closing, so it holds the record just shown.
        Dranovik1.mMovRec = sx_RecNo()

        sx_Close()

    End Sub

#End Region

#Region " xClearData ********************************"
    ''' <summary>
    ''' Blanks every detail control and resets the three totals to "0"; it does not touch the grid,
    ''' and callers ignore its True result.
    ''' </summary>
    Function xClearData()
        'DEFINE AS VARIAVEIS
        'Header
        GroupBox3.Text = ""
        NicePanel1.HeaderText = ""

        'BODY1
        sProduct.Text = ""

        sDesc1.Text = ""
        sDesc2.Text = ""
        sDesc3.Text = ""
        sDesc4.Text = ""

        sQuant.Text = ""
        sUn.Text = ""
        sUnit.Text = ""
        sUnit2.Text = ""
        sKm.Checked = False

        sDesct1.Text = ""
        sDesct2.Text = ""
        sDesct3.Text = ""
        sDesct4.Text = ""
        sTaxaIVA.Text = ""

        sCusto.Text = ""

        sTaxaIVA.Text = ""
        sIvaTp.Checked = False

        sMoeda.Text = ""
        sCambio.Text = ""

        'CODIGOS
        'Encomenda
        sEnc.Text = ""
        sObra.Text = ""
        sArm.Text = ""
        sCliEnc.Text = ""
        sEncLin.Text = ""
        sVend.Text = ""

        'Linha de Negócio 
        sLinha.Text = ""
        sClass.Text = ""
        sGrupo.Text = ""

        'LIQUIDO
        sLiq.Text = CStr(0)

        'VALOR do IVA
        sIVAValue.Text = CStr(0)

        'VALOR TOTAL
        sTotal.Text = CStr(0)

        Return True
    End Function

#End Region

    ''' <summary>
    ''' Any change of the sAll box rebuilds the grid for the current supplier.
    ''' </summary>
    Private Sub sAll_CheckedChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sAll.CheckedChanged
        xShowTrans()
    End Sub

    ''' <summary>
    ''' Widths are in pixels and the column names must match the dataTable1 columns; numeric columns
    ''' are right-aligned and the short status and stock columns centred.
    ''' </summary>
    Private Sub UltraGrid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid1.InitializeLayout

        UltraGrid1.DisplayLayout.Bands(0).Columns("Tipo").Width = 40
        UltraGrid1.DisplayLayout.Bands(0).Columns("Numero").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Data").Width = 90
        UltraGrid1.DisplayLayout.Bands(0).Columns("Sit").Width = 40
        UltraGrid1.DisplayLayout.Bands(0).Columns("Product").Width = 100
        UltraGrid1.DisplayLayout.Bands(0).Columns("ProdName").Width = 300
        UltraGrid1.DisplayLayout.Bands(0).Columns("ActStk").Width = 30

        UltraGrid1.DisplayLayout.Bands(0).Columns("Quant").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Unit").Width = 90
        UltraGrid1.DisplayLayout.Bands(0).Columns("Valor").Width = 90

        UltraGrid1.DisplayLayout.Bands(0).Columns("Recno").Width = 70

        UltraGrid1.DisplayLayout.Bands(0).Columns("Sit").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGrid1.DisplayLayout.Bands(0).Columns("ActStk").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGrid1.DisplayLayout.Bands(0).Columns("Quant").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Unit").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Valor").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
    End Sub

    Private Sub sCode_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sCode.ValueChanged
        'Atenção que a posição está no fixeiro temporário e não no principal
        XUSE(Dranovik1.fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        ' Seeks the combo text on PCFFOR1; the code treats end of file as not found and returns,
        ' leaving the current supplier, grid and detail unchanged.
        sx_Seek(sCode.Text)
        If sx_Eof() = 0 Then
            Dranovik1.mPointerP2 = sx_RecNo()
            sx_Close()
        Else
            sx_Close()
            Exit Sub
        End If

        ' From here it repeats the Prev and Next steps: load the supplier's code and name, clear
        ' the detail, retitle the panel and rebuild the grid.
        XUSE(Dranovik1.fPCFFOR, "SHARE")
        sx_Go(Dranovik1.mPointerP2)

        Dranovik2.zFornCode = sx_GetString("F_SUPPLIER")
        Dranovik2.zFornName = sx_GetString("F_NAME")

        sx_Close()

        'LIMPA OS DADOS ANTES DE MOSTRAR
        xClearData()

        NicePanel6.HeaderText = Trim(Dranovik2.zFornCode) & " - " & Trim(Dranovik2.zFornName)

        xShowTrans()

    End Sub
End Class
