' Loads one product record from the product file and shows its related data: stock figures, sales
' prices, notes, bobbins and open client orders. It also lets the user step to the previous or
' next product. The current product is held in shared fields: mPointerP2 is its record number, and
' mProduct and mProdName are its code and name. The loaders shown here read those fields rather
' than taking arguments. The Load handler must define the DataTable columns before the loaders
' run, because they fill rows by column name. Each navigation button moves the pointer first, then
' reruns the same loader sequence so every panel follows the new product.
Imports System.IO
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports Apollo.ApolloAPI

Partial Public Class PCFPRO_Generic_Info_Mig
    Inherits System.Windows.Forms.Form

    Private Sub PCFPRO_Generic_Info_Mig_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        mInterval = -180
        ' Opens the product file in shared mode and positions on record mPointerP2, so the code
        ' and name are known before any loader runs. The file is closed again because each loader
        ' opens what it needs.
        Dim mStatus As Object = XUSE(fPCFPRO, "SHARE")
        sx_Go(mPointerP2)
        mProduct = sx_GetString("P_PRODUCT")
        mProdName = sx_GetString("P_NAME")
        Call sx_Close()

        rbTodos.Checked = True

        'Preparação da DataTable para ter as compras (ultimos preços)
        DT2.Columns.Add("Res")
        DT2.Columns.Add("Matricula")
        DT2.Columns.Add("Inicial")
        DT2.Columns.Add("Actual")
        DT2.Columns.Add("Recno")

        ' DT4 uses typed columns with length limits, while the other tables are given columns by
        ' name only and so hold strings. Dates and numbers placed in DT4 keep their types.
        Dim ch4 As New DataColumn("Nome", GetType(String))
        ch4.MaxLength = 210

        DT4.Columns.Add(ch4)
        ch4 = New DataColumn("Data", GetType(Date))
        DT4.Columns.Add(ch4)
        ch4 = New DataColumn("Docum", GetType(String))
        ch4.MaxLength = 110
        DT4.Columns.Add(ch4)
        ch4 = New DataColumn("Quant", GetType(Double))
        DT4.Columns.Add(ch4)
        ch4 = New DataColumn("Preço", GetType(Double))
        DT4.Columns.Add(ch4)
        ch4 = New DataColumn("Código", GetType(String))
        ch4.MaxLength = 80
        DT4.Columns.Add(ch4)
        ch4 = New DataColumn("Recno", GetType(Double))
        DT4.Columns.Add(ch4)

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

        ' All loaders rely on mProduct and mPointerP2 set above and on the table columns defined
        ' here.
        xLoadEncCli()
        xLoadEncFor()
        xLoadProductData()
        xLoadUltimosPreços_BOBINES()
        xLoadOrcProd()
        Call xShowTrans("final")
    End Sub

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposing the form closes it and releases its controls.
        Me.Dispose()
        Exit Sub
    End Sub

    Private Sub btnPrev_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        Dim mDummy As Object = XUSE(fPCFPRO, "SHARE")
        ' The index picked from mSeqP decides what "previous" means, since skipping follows that
        ' index's order. A value outside 1 to 4 sets no order, and the file's current order is
        ' used.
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

        sx_Go(mPointerP2)
        ' Steps back from the current product. At the first record sx_Bof is true and the handler
        ' leaves before mPointerP2 changes, so the displayed product stays.
        sx_Skip(-1)
        If sx_Bof() Then
            sx_Close()
            MsgBox(xLang("Inicio do Ficheiro", "Beginning of File", "Inicio del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If
        mProduct = sx_GetString("P_PRODUCT")
        mProdName = sx_GetString("P_NAME")
        Dim mStock As Object = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
        ' The new record number becomes the shared pointer that xLoadProductData and later
        ' navigation start from.
        mPointerP2 = sx_RecNo()
        sx_Close()

        xLoadEncCli()
        xLoadEncFor()
        xLoadProductData()
        xLoadUltimosPreços_BOBINES()
        xLoadOrcProd()
        xShowTrans("final")
    End Sub

    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim mDummy As Object = XUSE(fPCFPRO, "SHARE")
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

        sx_Go(mPointerP2)
        ' Mirrors the previous-record handler, with a forward skip and an end-of-file check
        ' instead.
        sx_Skip(1)
        If sx_Eof() Then
            sx_Close()
            MsgBox(xLang("Fim do Ficheiro", "End of File", "Fin del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If
        mProduct = sx_GetString("P_PRODUCT")
        mProdName = sx_GetString("P_NAME")
        Dim mStock As Object = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
        mPointerP2 = sx_RecNo()
        sx_Close()

        xLoadEncCli()
        xLoadEncFor()
        xLoadProductData()
        xLoadUltimosPreços_BOBINES()
        xLoadOrcProd()
        xShowTrans("final")
    End Sub

    ''' <summary>
    ''' Fills the product panel from record mPointerP2 and derives two stock figures. Actual stock
    ''' is initial plus entries minus exits, e.g. 100 + 40 − 30 = 110. Virtual stock adds supplier
    ''' orders and subtracts client orders, e.g. 110 + 50 − 20 = 140.
    ''' </summary>
    Function xLoadProductData()
        Dim mDummy As Object = XUSE(fPCFPRO, "SHARE")
        sx_Go(mPointerP2)
        mProduct = sx_GetString("P_PRODUCT")

        Dim mEPmc As Object = sx_GetDouble("P_EPMC")

        sProduct.Text = sx_GetString("P_PRODUCT")
        sName.Text = sx_GetString("P_NAME")
        sRef.Text = sx_GetString("P_REF")
        sBarras.Text = sx_GetString("P_BARRAS")
        sRefGen.Text = sx_GetString("P_REF_GEN")

        Dim mStkIni As Object = sx_GetDouble("P_STK_INI")
        Dim mStkIn As Object = sx_GetDouble("P_STK_IN")
        Dim mStkOut As Object = sx_GetDouble("P_STK_OUT")
        Dim mStkAct2 As Object = mStkIni + mStkIn - mStkOut
        sStkAct2.Text = mStkAct2

        sEPmc.Text = mEPmc

        sVen1E.Text = sx_GetDouble("P_VEN1E")
        sVen2E.Text = sx_GetDouble("P_VEN2E")
        sVen3E.Text = sx_GetDouble("P_VEN3E")
        sVen4E.Text = sx_GetDouble("P_VEN4E")
        sVen5E.Text = sx_GetDouble("P_VEN5E")
        sVen6E.Text = sx_GetDouble("P_VEN6E")

        Dim mKilos As Object = sx_GetString("P_KM")

        sEncCli.Text = sx_GetDouble("P_ENC_CLI")
        sEncFor.Text = sx_GetDouble("P_ENC_FOR")
        sWarn.Text = sx_GetString("P_WARN")
        Call sx_Close()

        ' Notes are read after the product file is closed. xGetNotes leaves the text in
        ' mNotesText, and mOrigNotes keeps a trimmed copy of what was loaded.
        Call xGetNotes("P", mProduct)
        sNotes.Text = mNotesText
        mOrigNotes = Trim(mNotesText)


        ' The order totals are read back from the text boxes filled above, so CDbl parses the
        ' displayed text with the current culture.
        Dim mStkProdQt As Object = CDbl(sEncFor.Text)
        Dim mStkProdEnt As Object = CDbl(sEncCli.Text)
        Dim mStkVirt As Object = mStkAct2 + mStkProdQt - mStkProdEnt
        sStkVirtual.Text = mStkVirt
    End Function

    ''' <summary>
    ''' Empties the last-prices table and the U1 to U6 labels. When mBobId is set, it then lists the
    ''' product's bobbins that still have material and totals their remaining quantity.
    ''' </summary>
    Function xLoadUltimosPreços_BOBINES()

        DT4.Clear()

        GridUltPrc.DataSource = DT4
        GridUltPrc.Refresh()

        GridStkFab.DataSource = Nothing

        U1.Text = ""
        U2.Text = ""
        U3.Text = ""
        U4.Text = ""
        U5.Text = ""
        U6.Text = ""

        If Trim(mBobId <> "") Then

            DT2.Clear()

            mBob = XUSE(fPCFBOB, "SHARE")

            'Vamos mostrar na grelha as bobines do produto em causa
            sx_SetOrder(sx_TagArea("PCFBOB3"))
            ' Seeks the product's first bobbin in PCFBOB3 order and walks forward while B_PRODUCT
            ' still matches. sx_Skip runs on every path through the loop body, so each pass
            ' advances one record.
            sx_Seek(mProduct)
            While sx_GetString("B_PRODUCT") = mProduct And Not sx_Eof()
                ' Bobbins whose identifier contains an asterisk are left out.
                If InStr(sx_GetString("B_BOBINE"), "*") > 0 Then
                    sx_Skip(1)
                    Continue While
                End If
                Dim mBQtyIni As Object = sx_GetDouble("B_QTY_INI")
                Dim mBCortes As Object = sx_GetDouble("B_CORTES")
                ' Remaining quantity is initial minus cuts. For example, 500 − 120 = 380 is
                ' listed, while 500 − 500 = 0 is skipped.
                Dim mBActual As Object = mBQtyIni - mBCortes
                If mBActual <= 0 Then
                    sx_Skip(1)
                    Continue While
                End If
                Dim DR2 As DataRow
                DR2 = DT2.NewRow
                DR2.Item("Res") = sx_GetString("B_RES")
                DR2.Item("Matricula") = sx_GetString("B_BOBINE")
                DR2.Item("Inicial") = mBQtyIni
                DR2.Item("Actual") = mBActual
                ' The record number lets a grid row be matched back to its bobbin record.
                DR2.Item("Recno") = sx_RecNo()
                DT2.Rows.Add(DR2)
                sx_Skip(1)
            End While

            sx_Close()

            GridBob.DataSource = DT2

            If GridBob.Rows.Count > 0 Then
                ' The first listed bobbin becomes the current one, or empty when none are listed.
                mMatricula = GridBob.Rows(0).Cells("Matricula").Value
            Else
                mMatricula = ""
            End If
            Dim mActual As Object
            Dim mTotal As Integer
            Dim i As Integer
            mTotal = 0
            For i = 0 To GridBob.Rows.Count - 1
                ' Cell 3 is the Actual column (Res, Matricula, Inicial, Actual, Recno). CInt
                ' rounds each value before summing, e.g. 380.6 counts as 381.
                mActual = CInt(GridBob.Rows(i).Cells(3).Text)
                mTotal = mTotal + mActual
            Next
            sTot1.Text = mTotal
            sTot1.Refresh()
        End If

    End Function

    ''' <summary>
    ''' Lists open client orders for the product. It opens the order file with index PCFICL8 and the
    ''' client file with NORVALIA1. It then seeks "A" followed by the product code and reads while
    ''' status is A and the product matches, looking up each client name on the way.
    ''' </summary>
    Function xLoadEncCli()
        '!!! ENCOMENDAS A CLIENTES !!!
        Dim mFalta As Object
        Dim mEmCurso As Object = 0
        dataTable2.Clear()
        mIcl = XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL8"))
        Dim mCli As Object = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        ' The order area must be current before the seek, since the sx_ calls act on the area
        ' chosen by the last sx_Select.
        sx_Select(mIcl)
        sx_SetDeleted(-1)
        sx_Seek("A" & mProduct)
        Dim mOnlyPending As Object
        While sx_Eof = 0 And sx_GetString("I_STATUS") = "A" And sx_GetString("I_PRODUCT") = mProduct
            Dim dataRow2 As DataRow
            dataRow2 = dataTable2.NewRow()
            mQuant = sx_GetDouble("I_QUANT")
            Dim mRecvd As Object
            Dim mVal As Object
            mRecvd = sx_GetDouble("I_ENTREGUE")
            ' Missing quantity is ordered minus delivered, e.g. 1,000 − 400 = 600.
            mFalta = mQuant - mRecvd
            If Not (mOnlyPending = True And mFalta <= 0) Then
                mUnit = sx_GetDouble("I_UNIT")
                mVal = mQuant * mUnit
                Dim mClient As String
                mClient = sx_GetString("I_CLIENT")
                ' Switches to the client file only for the name lookup. A code with no match ends
                ' at end of file and shows ???.
                sx_Select(mCli)
                sx_Seek(mClient)
                Dim mNomeCli As Object
                If sx_Eof() <> 0 Then
                    mNomeCli = "???"
                Else
                    mNomeCli = sx_GetString("C_NAME")
                End If
                ' Switching back is required before reading the remaining fields, otherwise they
                ' would come from the client record.
                sx_Select(mIcl)
                dataRow2.Item("Data") = xx_GetDateString("I_DATE")
                dataRow2.Item("Nome") = mNomeCli
                dataRow2.Item("Encomenda") = sx_GetString("I_NUMBER")
                dataRow2.Item("Cliente") = sx_GetString("I_CLIENT")
                dataRow2.Item("Entrega") = xx_GetDateString("I_PREVISTA")
                dataRow2.Item("Embala") = sx_GetString("I_EMBALA")
                ' The ### pattern prints group separators and no decimals, and a zero prints as an
                ' empty cell, so a fully delivered order shows a blank Falta.
                dataRow2.Item("Quantidade") = Microsoft.VisualBasic.Format(mQuant, "###,###,###")
                dataRow2.Item("Entregue") = Microsoft.VisualBasic.Format(mRecvd, "###,###,###")
                dataRow2.Item("Falta") = Microsoft.VisualBasic.Format(mFalta, "###,###,###")
                dataTable2.Rows.Add(dataRow2)
                mEmCurso += mFalta
            End If
            sx_Skip(1)
        End While
        ' Closes both the order and client areas opened here before the grid is bound.
        sx_CloseAll()
        GridEncCli.DataSource = dataTable2
        Return Nothing
    End Function
End Class
