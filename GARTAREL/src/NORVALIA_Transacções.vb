' Shows a browsable list of one client's movement lines and a detail panel for the line picked in
' the grid. The client is the record at mPointerP2 in fNORVALIA. Load, the Previous/Next buttons
' and the sCode combo each move that pointer, copy the client's code and name into zCliCode and
' zCliName, and call xShowTrans. xShowTrans reads the matching fPCFMOV lines into dataTable1 and
' binds it to UltraGrid1. Each grid row keeps its record number, so activating a row lets
' UltraGrid1_AfterRowActivate read that record again and fill the detail fields.
Imports System.Object
Imports Apollo.ApolloAPI
Public Class NORVALIA_Transacções
    ''' <summary>
    ''' Single table behind UltraGrid1, built once in Load and refilled by xShowTrans.
    ''' UltraGrid1_InitializeLayout refers to its column names, so the two must stay in step.
    ''' </summary>
    Dim dataTable1 As New DataTable("Trans")
    ''' <summary>
    ''' Localized header prefix, set in Load and reused by btnPrev_Click when it rebuilds the
    ''' header.
    ''' </summary>
    Dim mMsg As String
    Dim w_file As String

    Private Sub NORVALIA_Transacções_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The columns are added without a type, so they hold strings, and xShowTrans stores
        ' numbers already formatted. They must exist before xShowTrans runs, because it writes
        ' each cell by column name.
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

        ' Clearing first keeps the combo from holding duplicate client entries.
        Me.sCode.Items.Clear()

        ' Every client is listed in NORVALIA1 order as code, a space, then name.
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        Do While sx_Eof = 0
            Me.sCode.Items.Add(sx_GetString("C_CLIENT") & " " & sx_GetString("C_NAME"))
            sx_Skip(1)
        Loop
        sx_Close()
        Me.sCode.MaxDropDownItems = 30

        ' The listing loop above closed the file, so it is reopened to read the current client
        ' directly by its record number in mPointerP2.
        XUSE(fNORVALIA, "SHARE")
        sx_Go(mPointerP2)
        zCliCode = sx_GetString("C_CLIENT")
        zCliName = sx_GetString("C_NAME")
        sx_Close()
        mMsg = xLang("Transacções para o Cliente ", "Transactions for Client ", "Transacciones para el Cliente ", "???")
        NicePanel6.HeaderText = mMsg & Trim(zCliCode) & " - " & Trim(zCliName)
        '---------------------------------------
        '--- Ajustes de Ecrã
        '---------------------------------------
        If mSmallScreen Then Me.WindowState = 2
        '------------------------------
        ' Busca  Talões
        '------------------------------
        xShowTrans()
    End Sub
    ''' <summary>
    ''' Rebuilds the grid for zCliCode and always returns True. The file uses order PCFMOV7, which
    ''' must keep lines with the same type and client next to each other, because the loop stops at
    ''' the first record that breaks either match.
    ''' </summary>
    Function xShowTrans()
        ' Clear removes the rows but keeps the columns, so repeated calls never stack old rows
        ' under new ones.
        dataTable1.Clear()
        Dim vok As Object
        Dim vtype As Object
        Dim vFatNumber As Object
        Dim vTipo As Object
        Dim mData As Object


        XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV7"))
        ' The key is the type "2" followed by the client code exactly as read, with its padding.
        ' This only works if the index key is built the same way.
        sx_Seek("2" & zCliCode)
        Do While sx_GetString("A_TYPE") = "2" And sx_GetString("A_CLIENT") = zCliCode And Not sx_Eof()
            Dim newRow1 As DataRow = dataTable1.NewRow()
            mProduct = sx_GetString("A_PRODUCT")
            mStockTp = sx_GetString("A_STOCK_TP")
            vok = True
            ' A line with a blank product gets no grid row, but the Skip at the bottom still runs,
            ' so the loop moves on.
            If Trim(mProduct) = "" Then vok = False
            If vok = True Then
                mDocTp = sx_GetString("A_DOC_TP")
                ' Turns the one-letter document type into a short label; any other letter,
                ' including "T", shows as "???".
                If mDocTp = "F" Then
                    vTipo = "FCT"
                ElseIf mDocTp = "G" Then
                    vTipo = "GR"
                ElseIf mDocTp = "$" Then
                    vTipo = "VD"
                ElseIf mDocTp = "C" Then
                    vTipo = "CRE"
                ElseIf mDocTp = "D" Then
                    vTipo = "DEB"
                ElseIf mDocTp = "P" Then
                    vTipo = "FPO"
                Else
                    vTipo = "???"
                End If
                mNumber = sx_GetString("A_NUMBER")
                vFatNumber = sx_GetString("A_DESC_1")
                mStatus = sx_GetString("A_STATUS")
                mQuant = sx_GetDouble("A_QUANT")
                mData = xx_GetDateString("A_DATE")
                mUnit = sx_GetDouble("A_UNIT")
                mDesct1 = sx_GetDouble("A_DESCT")
                mDesct2 = sx_GetDouble("A_DESCT2")
                mDesct3 = sx_GetDouble("A_DESCT3")
                mDesct4 = sx_GetDouble("A_DESCT4")
                vtype = sx_GetString("A_IVA_TP")
                mTaxaIva = sx_GetDouble("A_IVA")
                mMoeda = sx_GetString("A_MOEDA")
                mCambio = sx_GetDouble("A_CAMBIO")
                ' The code reads mUnitAfterDiscount and mLiq after this call, and those are the
                ' values the row displays for the net unit price and the line value.
                xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, vtype, mTaxaIva, mMoeda, mCambio)
                ' For this single contributor number only, the displayed net unit is multiplied by
                ' 1000; for example, 0.01234 becomes 12.34.
                If Trim(mContrib) = "500000000" Then mUnitAfterDiscount = mUnitAfterDiscount * 1000
                '--------------------------------------------------------------------------------------------------
                newRow1("Tipo") = vTipo
                newRow1("Numero") = mNumber
                newRow1("Data") = mData
                newRow1("Sit") = mStatus
                newRow1("Product") = mProduct
                newRow1("ProdName") = vFatNumber
                newRow1("ActStk") = mStockTp
                newRow1("Quant") = Format(mQuant, "###,###,##0")
                ' mDec picks the unit-price precision: with 2 it shows two decimals, and with any
                ' other value five.
                If mDec = 2 Then
                    newRow1("Unit") = Format(mUnitAfterDiscount, "##,###,##0.00")
                Else
                    newRow1("Unit") = Format(mUnitAfterDiscount, "###,##0.00000")
                End If
                newRow1("Valor") = Format(mLiq, "###,###,##0.00")
                ' The record number is what UltraGrid1_AfterRowActivate uses to return to this
                ' exact movement line.
                newRow1("Recno") = sx_RecNo()
                dataTable1.Rows.Add(newRow1)
            End If
            sx_Skip(1)
        Loop
        ' Closes every open area, not just fPCFMOV.
        sx_CloseAll()
        UltraGrid1.DataSource = dataTable1
        ' With 1 to 9 rows the first row is made active. With 10 or more, the row ten from the end
        ' is active; for example, 25 rows give index 15, so the last ten rows are in view.
        If UltraGrid1.Rows.Count <> 0 Then
            If UltraGrid1.Rows.Count > 0 And UltraGrid1.Rows.Count < 10 Then
                UltraGrid1.ActiveRow = UltraGrid1.Rows(0)
            Else
                UltraGrid1.ActiveRow = UltraGrid1.Rows(UltraGrid1.Rows.Count - 10)
            End If
        End If
        '------------------------------
        ' Terminar
        '------------------------------
        Return True
    End Function

    Private Sub NORVALIA_Transacções_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Escape closes the form by disposing it, the same as the Return button.
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disabling the button first stops a second click while the form is being disposed.
        btnReturn.Enabled = False
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Moves mPointerP2 to the previous client and reloads the list. At the start of the file
    ''' mPointerP2 and the grid are left unchanged.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        ' The file is opened in NORVALIA1 order so that Skip(-1) moves to the previous client in
        ' that order. At the start of the file the current client is kept.
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Go(mPointerP2)
        sx_Skip(-1)
        If sx_Bof Then
            sx_Close()
            MsgBox(xLang("Inicio do Ficheiro", "Beginning of File", "Inicio del Fichero", "???"), vbInformation)
            Exit Sub
        End If
        ' The record number is taken while the order is still set; the file is then reopened just
        ' to read the code and name by that number.
        mPointerP2 = sx_RecNo()
        sx_Close()
        XUSE(fNORVALIA, "SHARE")
        sx_Go(mPointerP2)
        zCliCode = sx_GetString("C_CLIENT")
        zCliName = sx_GetString("C_NAME")
        sx_Close()
        '-----------------------------------------------------
        xClearData()
        NicePanel6.HeaderText = mMsg & Trim(zCliCode) & " - " & Trim(zCliName)
        '-----------------------------------------------------
        xShowTrans()
    End Sub

    ''' <summary>
    ''' Same steps as btnPrev_Click but one client forward. At the end of the file it shows a
    ''' message and keeps the current client.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Go(mPointerP2)
        sx_Skip(1)
        If sx_Eof Then
            sx_Close()
            MsgBox(xLang("Fim do Ficheiro", "End of File", "Fin del Fichero", "???"), vbInformation)
            Exit Sub
        End If
        mPointerP2 = sx_RecNo()
        sx_Close()
        XUSE(fNORVALIA, "SHARE")
        sx_Go(mPointerP2)
        zCliCode = sx_GetString("C_CLIENT")
        zCliName = sx_GetString("C_NAME")
        sx_Close()
        xClearData()
        ' The header here is built from the code and name alone, without the mMsg prefix.
        NicePanel6.HeaderText = Trim(zCliCode) & " - " & Trim(zCliName)
        '----------------------------------------------------
        xShowTrans()
    End Sub

    ''' <summary>
    ''' Fills the detail panel from the fPCFMOV record whose number is in the active row's Recno
    ''' cell. It repeats the pricing calculation so that mLiq, mIvaAmt and mValComIva match that
    ''' record.
    ''' </summary>
    Private Sub UltraGrid1_AfterRowActivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterRowActivate
        ' Stops at once when the grid is empty, because there is no active row whose Recno could
        ' be read.
        If UltraGrid1.Rows.Count <= 0 Then Exit Sub
        mMovRec = UltraGrid1.ActiveRow.Cells("Recno").Value
        XUSE(fPCFMOV, "SHARE")
        sx_Go(mMovRec)
        Dim vFatNumber As Object
        mDocTp = sx_GetString("A_DOC_TP")
        ' These labels are longer than the grid's codes and also cover "T". Both "F" and "$" show
        ' as "Fatura".
        If mDocTp = "F" Then
            vFatNumber = "Fatura"
        ElseIf mDocTp = "G" Then
            vFatNumber = "Guia de Remessa"
        ElseIf mDocTp = "$" Then
            vFatNumber = "Fatura"
        ElseIf mDocTp = "C" Then
            vFatNumber = "Nota de Crédito"
        ElseIf mDocTp = "D" Then
            vFatNumber = "Nota de Débito"
        ElseIf mDocTp = "P" Then
            vFatNumber = "Fatura Proforma"
        ElseIf mDocTp = "T" Then
            vFatNumber = "Guia de Transporte"
        Else
            vFatNumber = "???"
        End If
        GroupBox3.Text = vFatNumber
        Dim vNumber As Object = sx_GetString("A_NUMBER")
        ' This overwrites the shared zCliCode with the line's client. For rows built by xShowTrans
        ' this is the same client, because the loop only accepts lines whose A_CLIENT matches
        ' zCliCode.
        zCliCode = sx_GetString("A_CLIENT")
        mStatus = sx_GetString("A_STATUS")
        mProduct = sx_GetString("A_PRODUCT")
        mQuant = sx_GetDouble("A_QUANT")
        mUnit = sx_GetDouble("A_UNIT")
        mDesct1 = sx_GetDouble("A_DESCT")
        mDesct2 = sx_GetDouble("A_DESCT2")
        mDesct3 = sx_GetDouble("A_DESCT3")
        mDesct4 = sx_GetDouble("A_DESCT4")
        Dim vtype As Object = sx_GetString("A_IVA_TP")
        mTaxaIva = sx_GetDouble("A_IVA")
        mMoeda = sx_GetString("A_MOEDA")
        mCambio = sx_GetDouble("A_CAMBIO")
        xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, vtype, mTaxaIva, mMoeda, mCambio)
        Dim vCab As Object = Trim(sx_GetString("A_PRODUCT")) & " - " & Trim(sx_GetString("A_DESC_1"))
        NicePanel1.HeaderText = vCab
        '------------------------------------
        '-- Preencher Fatura
        '------------------------------------
        sProduct.Text = mProduct
        sDesc1.Text = sx_GetString("A_DESC_1")
        sDesc2.Text = sx_GetString("A_DESC_2")
        sDesc3.Text = sx_GetString("A_DESC_3")
        sDesc4.Text = sx_GetString("A_DESC_4")
        ''---
        sQuant.Text = mQuant
        sUn.Text = sx_GetString("A_UN")
        Dim mDiv As Double
        ' The net price per unit is the line value divided by the quantity; for example, mLiq 150
        ' and quantity 3 give 50. A zero quantity gives 0 instead of a division error.
        If mQuant <> 0 Then
            mDiv = mLiq / mQuant
        Else
            mDiv = 0
        End If
        ' A "K" line shows unit, cost and net unit scaled by 1000 with two decimals, whatever mDec
        ' is; for example, 0.045 shows as 45.00.
        If sx_GetString("A_KM") = "K" Then
            sKm.Checked = True
            sUnit.Text = Format((mUnit * 1000), "###,###,##0.00")
            sCusto.Text = Format((sx_GetDouble("A_CUSTO") * 1000), "###,###,##0.00")
            sUnit2.Text = Format((mDiv * 1000), "###,###,##0.00")
        Else
            sKm.Checked = False
            ' In the other case mDec decides the precision, as it does for the grid's Unit column.
            If mDec = 2 Then
                sUnit.Text = Format((mUnit), "###,###,##0.00")
                sCusto.Text = Format((sx_GetDouble("A_CUSTO")), "###,###,##0.00")
                sUnit2.Text = Format((mDiv), "###,###,##0.00")
            Else
                sUnit.Text = Format((mUnit), "###,###,##0.00000")
                sCusto.Text = Format((sx_GetDouble("A_CUSTO")), "###,###,##0.00000")
                sUnit2.Text = Format((mDiv), "###,###,##0.00000")
            End If
        End If
        ''-----
        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4
        ''-----
        sTaxaIVA.Text = mTaxaIva
        sTaxaIVA.Text = sx_GetDouble("A_IVA")
        ' The box is ticked only when the VAT type is exactly "-".
        If sx_GetString("A_IVA_TP") = "-" Then
            sIvaTp.Checked = True
        Else
            sIvaTp.Checked = False
        End If
        sMoeda.Text = sx_GetString("A_MOEDA")
        sCambio.Text = Format(sx_GetDouble("A_CAMBIO"), "###,###,##0.00000")
        sEcovalor.Text = Format(sx_GetDouble("A_ECOVALOR"), "##0.00")
        sEnc.Text = sx_GetString("A_ENCNUM")
        sObra.Text = sx_GetString("A_OBRA")
        sArm.Text = sx_GetString("A_LOC")
        sCliEnc.Text = sx_GetString("A_CLIENC")
        sEncLin.Text = sx_GetString("A_ENCLIN")
        sVend.Text = sx_GetString("A_VEND")
        sLinha.Text = sx_GetString("A_LINHA")
        sClass.Text = sx_GetString("A_CLASS")
        sGrupo.Text = sx_GetString("A_GRUPO")
        sLiq.Text = Format((mLiq), "###,###,##0.00")
        sIVAValue.Text = Format((mIvaAmt), "###,###,##0.00")
        sTotal.Text = Format((mValComIva), "###,###,##0.00")
        ' The current record number is stored again in mMovRec before the file is closed.
        mMovRec = sx_RecNo()
        sx_Close()
    End Sub
    ''' <summary>
    ''' Blanks every detail field and the headers so that nothing from a previous line stays
    ''' visible. It always returns True.
    ''' </summary>
    Function xClearData()
        GroupBox3.Text = ""
        NicePanel1.HeaderText = ""
        '------------------------------------
        '-- Necessário para Limpar Fatura--
        '------------------------------------
        sProduct.Text = ""
        sDesc1.Text = ""
        sDesc2.Text = ""
        sDesc3.Text = ""
        sDesc4.Text = ""
        ''---
        sQuant.Text = ""
        sUn.Text = ""
        sUnit.Text = ""
        sUnit2.Text = ""
        sKm.Checked = False
        ''-----
        sDesct1.Text = ""
        sDesct2.Text = ""
        sDesct3.Text = ""
        sDesct4.Text = ""
        ''-----
        sTaxaIVA.Text = ""
        sCusto.Text = ""
        sTaxaIVA.Text = ""
        sIvaTp.Checked = False
        sMoeda.Text = ""
        sCambio.Text = ""
        sEcovalor.Text = ""
        sEnc.Text = ""
        sObra.Text = ""
        sArm.Text = ""
        sCliEnc.Text = ""
        sEncLin.Text = ""
        sVend.Text = ""
        sLinha.Text = ""
        sClass.Text = ""
        sGrupo.Text = ""
        ' The total fields are reset to 0 instead of an empty string.
        sLiq.Text = 0
        sIVAValue.Text = 0
        sTotal.Text = 0
        Return True
    End Function

    Private Sub sAll_CheckedChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles sAll.CheckedChanged
        ' Rebuilds the list for the same client, using the same zCliCode.
        xShowTrans()
    End Sub

    Private Sub UltraGrid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid1.InitializeLayout
        ' Sets the widths and alignment of the grid's only band. The column names must match those
        ' created in Load.
        With UltraGrid1.DisplayLayout.Bands(0)
            .Columns("Tipo").Width = 40
            .Columns("Numero").Width = 80
            .Columns("Data").Width = 90
            .Columns("Sit").Width = 40
            .Columns("Product").Width = 100
            .Columns("ProdName").Width = 300
            .Columns("ActStk").Width = 30
            .Columns("Quant").Width = 80
            .Columns("Unit").Width = 90
            .Columns("Valor").Width = 90
            .Columns("Recno").Width = 70
            .Columns("Sit").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Columns("ActStk").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Columns("Quant").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Unit").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Valor").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        End With
    End Sub
    ''' <summary>
    ''' Looks up the client in NORVALIA1 order using the combo text, which is the code, a space and
    ''' the name, and then reloads the list as the navigation buttons do.
    ''' </summary>
    Private Sub sCode_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sCode.ValueChanged
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(sCode.Text)
        ' Only a seek that does not end at EOF moves mPointerP2. Otherwise the file is closed and
        ' the client shown stays the same.
        If sx_Eof = 0 Then
            mPointerP2 = (sx_RecNo)
            sx_Close()
        Else
            sx_Close()
            Exit Sub
        End If
        XUSE(fNORVALIA, "SHARE")
        sx_Go(mPointerP2)
        zCliCode = sx_GetString("C_CLIENT")
        zCliName = sx_GetString("C_NAME")
        sx_Close()
        xClearData()
        NicePanel6.HeaderText = Trim(zCliCode) & " - " & Trim(zCliName)
        xShowTrans()
    End Sub

End Class
