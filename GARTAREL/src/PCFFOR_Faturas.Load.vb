' Lists one supplier's documents from the PCFENT table in a grid, filtered by document type and
' status, with totals and a detail panel for the selected row. Load adds the grid columns, reads
' the supplier at Dranovik1.mPointerP2 into Dranovik2.zFornCode and zFornName, and calls
' xShowDocs. The Next and Prev buttons move that pointer through the supplier table and reload.
' Each grid row keeps its record number in Recno, which the row-activate handler uses to reread
' the full record for the detail fields. Every routine opens its table with XUSE and closes it
' before returning.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Apollo.ApolloAPI

Partial Public Class PCFFOR_Faturas
    Inherits System.Windows.Forms.Form

    Private Sub PCFFOR_Faturas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The columns must exist before xShowDocs fills rows. Recno must be present because the
        ' row-activate handler reads it back.
        dataTable1.Columns.Add("Data")
        dataTable1.Columns.Add("Tipo")
        dataTable1.Columns.Add("Numero")
        dataTable1.Columns.Add("Sit")
        dataTable1.Columns.Add("Liquido")
        dataTable1.Columns.Add("Iva")
        dataTable1.Columns.Add("Valor")
        dataTable1.Columns.Add("Vencimento")
        dataTable1.Columns.Add("Recebido")
        dataTable1.Columns.Add("Saldo")
        dataTable1.Columns.Add("Moeda")
        dataTable1.Columns.Add("Vend")
        dataTable1.Columns.Add("Stocks")
        dataTable1.Columns.Add("Recno")

        ' The supplier table is opened only long enough to read the current supplier's code and
        ' name, then closed.
        DranovikX.XUSE(Dranovik1.fPCFFOR, "SHARE")

        ' Get the Supplier Code
        sx_Go(Dranovik1.mPointerP2)
        Dranovik2.zFornCode = sx_GetString("F_SUPPLIER")
        Dranovik2.zFornName = sx_GetString("F_NAME")
        sx_Close()

        ' The starting filter is type index 0, meaning all document types for this supplier, with
        ' all three statuses shown.
        sTypes.CheckedIndex = 0
        sStatusA.Checked = True
        sStatusB.Checked = True
        sStatusC.Checked = True

        If Dranovik1.mSmallScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        End If

        ' Display Invoices
        xShowDocs()

    End Sub

    ''' <summary>
    ''' Rebuilds dataTable1 from PCFENT for the current supplier and the chosen type and status
    ''' filters. It then writes the totals, binds the grid and activates a row, or calls xClearData
    ''' when nothing matched.
    ''' </summary>
    Function xShowDocs()

        NicePanel2.HeaderText = Trim(Dranovik2.zFornCode) & " - " & Trim(Dranovik2.zFornName)

        Cursor.Current = Cursors.WaitCursor

        dataTable1.Clear()

        DranovikX.XUSE(Dranovik1.fPCFENT, "SHARE")

        ' Index 0 seeks the supplier on tag PCFENT2. Every other index seeks a one-letter type
        ' prefix plus the supplier code on tag PCFENTC, so that records of one type for this
        ' supplier sit together.
        Select Case sTypes.CheckedIndex
            Case 0  ' # pf2 f_supplier !
                sx_SetOrder(sx_TagArea("PCFENT2"))
                sx_Seek(Dranovik2.zFornCode)
            Case 1  '# pfx  f_type,f_supplier
                sx_SetOrder(sx_TagArea("PCFENTC"))
                sx_Seek("F" & Dranovik2.zFornCode)
            Case 2  ' Remessa de Cliente
                sx_SetOrder(sx_TagArea("PCFENTC"))
                sx_Seek("G" & Dranovik2.zFornCode)
            Case 3  ' Nota de Credito
                sx_SetOrder(sx_TagArea("PCFENTC"))
                sx_Seek("C" & Dranovik2.zFornCode)
            Case 4
                sx_SetOrder(sx_TagArea("PCFENTC"))
                sx_Seek("D" & Dranovik2.zFornCode)
            Case 5
                sx_SetOrder(sx_TagArea("PCFENTC"))
                sx_Seek("P" & Dranovik2.zFornCode)
            Case 6
                sx_SetOrder(sx_TagArea("PCFENTC"))
                sx_Seek("T" & Dranovik2.zFornCode)
        End Select

        ' These are accumulated only for rows that pass the status filter, so the totals match
        ' what the grid shows.
        Dim mTotFaturas As Object = 0 ' mTotLiq
        Dim mTotCheques As Object = 0
        Dim mDoc As Object = 0
        Dim mRow
        Dim mValor2
        Dim mValor3
        Dim mResult

        ' The scan runs through the records that match the seek and stops at the first record with
        ' a different F_CLIENT, or at end of file.
        Do While sx_GetString("F_CLIENT") = Dranovik2.zFornCode And Not sx_Eof()

            Dranovik1.mStatus = sx_GetString("F_STATUS")
            mRow = False

            ' Only statuses A, B and C can reach the grid. A record with any other status, such as
            ' X, is skipped whatever the checkboxes say.
            If sStatusA.Checked And Dranovik1.mStatus = "A" Then mRow = True
            If sStatusB.Checked And Dranovik1.mStatus = "B" Then mRow = True
            If sStatusC.Checked And Dranovik1.mStatus = "C" Then mRow = True

            If mRow = True Then

                Dim mFields As DataRow = dataTable1.NewRow()

                Dranovik1.mType = sx_GetString("F_TYPE")
                Dranovik1.mTotLiq = sx_GetDouble("F_TOTLIQ")
                ' Credit notes are shown negated. For example, F_TOTLIQ 100 and F_IVA 23 give
                ' Valor -100, Iva -23 and Liquido -77.
                If Dranovik1.mType = "C" Then
                    Dranovik1.mTotLiq = Dranovik1.mTotLiq * -1
                End If
                Dranovik1.mIvaAmt = sx_GetDouble("F_IVA")
                If Dranovik1.mType = "C" Then Dranovik1.mIvaAmt = Dranovik1.mIvaAmt * -1
                mValor2 = sx_GetDouble("F_RECVD")
                ' F_RECVD is not negated, so a credit note with nothing received has Saldo -100 in
                ' that example.
                mValor3 = Dranovik1.mTotLiq - mValor2
                Dranovik1.mLiq = Dranovik1.mTotLiq - Dranovik1.mIvaAmt

                mFields("Data") = xx_GetDateString("F_INV_DT")
                mFields("Tipo") = Dranovik1.mType
                mFields("Numero") = sx_GetString("F_NUMBER")
                mFields("Sit") = Dranovik1.mStatus
                mFields("Liquido") = Format(Dranovik1.mLiq, "###,###,##0.00")
                mFields("IVA") = Format(Dranovik1.mIvaAmt, "###,###,##0.00")
                mFields("Valor") = Format(Dranovik1.mTotLiq, "###,###,##0.00")
                mFields("Vencimento") = xx_GetDateString("F_RECVD_DT")
                mFields("Recebido") = Format(mValor2, "###,###,##0.00")
                mFields("Saldo") = Format(mValor3, "###,###,##0.00")
                mFields("Moeda") = sx_GetString("F_MOEDA")
                mFields("Vend") = sx_GetString("F_VEND")
                mFields("Stocks") = sx_GetString("F_STOCK_TP")

                ' Running example: an invoice of 100 with 40 received, plus a credit note of 30,
                ' gives totals of 70 invoiced and 40 received, with a balance of 30.
                mTotFaturas = mTotFaturas + Dranovik1.mTotLiq
                mTotCheques = mTotCheques + mValor2

                ' Add invisible columns
                mFields("Recno") = sx_RecNo()

                dataTable1.Rows.Add(mFields)

                mDoc = mDoc + 1

            End If

            sx_Skip(1)

            ' With a type filter, the index order puts the next type's records after this one.
            ' When the type changes, GoBottom followed by Skip(1) forces end of file and ends the
            ' loop. Index 0 has no such check.
            Select Case sTypes.CheckedIndex
                Case 1
                    If sx_GetString("F_TYPE") <> "F" Then
                        sx_GoBottom()
                        sx_Skip(1)
                    End If
                Case 2
                    If sx_GetString("F_TYPE") <> "G" Then
                        sx_GoBottom()
                        sx_Skip(1)
                    End If
                Case 3
                    If sx_GetString("F_TYPE") <> "C" Then
                        sx_GoBottom()
                        sx_Skip(1)
                    End If
                Case 4
                    If sx_GetString("F_TYPE") <> "D" Then
                        sx_GoBottom()
                        sx_Skip(1)
                    End If
                Case 5
                    If sx_GetString("F_TYPE") <> "P" Then
                        sx_GoBottom()
                        sx_Skip(1)
                    End If
                Case 6
                    If sx_GetString("F_TYPE") <> "T" Then
                        sx_GoBottom()
                        sx_Skip(1)
                    End If
            End Select

        Loop

        ' This closes PCFENT, which was opened at the start of this routine.
        sx_CloseAll()

        mResult = mTotFaturas - mTotCheques

        sTotFaturas.Text = Format(mTotFaturas, "##,###,###.##")
        sTotRecebido.Text = Format(mTotCheques, "##,###,###.##")
        sTotSaldo.Text = Format(mResult, "##,###,###.##")

        UltraGrid1.DataSource = dataTable1

        ' Focus lands near the end of long lists. With 25 rows, index 16 is activated, the ninth
        ' from last. With 10 or fewer rows, the first row is activated. The detail fields are then
        ' filled by UltraGrid1_AfterRowActivate.
        If mDoc = 0 Then
            xClearData()
        Else

            If UltraGrid1.Rows.Count > 10 Then
                UltraGrid1.ActiveRow = UltraGrid1.Rows(UltraGrid1.Rows.Count - 9)
            Else
                UltraGrid1.ActiveRow = UltraGrid1.Rows(0)
            End If

            UltraGrid1.ActiveRow.Activate()

        End If

        Cursor.Current = Cursors.Default

    End Function

    ''' <summary>
    ''' The button is disabled before the form is disposed.
    ''' </summary>
    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        btnReturn.Enabled = False
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Changing the document type reruns the query for the same supplier.
    ''' </summary>
    Private Sub sTypes_ValueChanged(sender As Object, e As EventArgs) Handles sTypes.ValueChanged

        xShowDocs()

    End Sub

    ''' <summary>
    ''' Moves to the next supplier in the order chosen by Dranovik1.mSeqP (1 to 3). Any other value
    ''' sets no order. Then it reloads the documents.
    ''' </summary>
    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click

        DranovikX.XUSE(Dranovik1.fPCFFOR, "SHARE")

        Select Case Dranovik1.mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFFOR1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFFOR2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFFOR3"))
            Case Else
        End Select

        sx_Go(Dranovik1.mPointerP2)

        sx_Skip(1)

        ' At end of file the pointer and the displayed supplier stay unchanged.
        If sx_Eof() Then
            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' The new position is saved so that Prev, Next and the next Load all start from this
        ' supplier.
        Dranovik1.mPointerP2 = sx_RecNo()

        ' Get the Supplier Code
        Dranovik2.zFornCode = sx_GetString("F_SUPPLIER")
        Dranovik2.zFornName = sx_GetString("F_NAME")
        sx_Close()

        xClearData()

        xShowDocs()

    End Sub

    ''' <summary>
    ''' This mirrors btnNext but moves backward and stops at the beginning of the file.
    ''' </summary>
    Private Sub btnPrev_Click(sender As Object, e As EventArgs) Handles btnPrev.Click

        DranovikX.XUSE(Dranovik1.fPCFFOR, "SHARE")

        Select Case Dranovik1.mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFFOR1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFFOR2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFFOR3"))
            Case Else
        End Select

        sx_Go(Dranovik1.mPointerP2)

        sx_Skip(-1)

        ' At beginning of file nothing changes except the message.
        If sx_Bof() Then
            sx_Close()
            MsgBox("Inicio do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If

        Dranovik1.mPointerP2 = sx_RecNo()

        ' Get the Supplier Code
        Dranovik2.zFornCode = sx_GetString("F_SUPPLIER")
        Dranovik2.zFornName = sx_GetString("F_NAME")
        sx_Close()

        xClearData()

        xShowDocs()

    End Sub

    Private Sub PCFFOR_Faturas_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Dispose()
        End Select
    End Sub

    ''' <summary>
    ''' Fills the detail panel by going directly to the PCFENT record whose number is stored in the
    ''' active row's Recno cell.
    ''' </summary>
    Private Sub UltraGrid1_AfterRowActivate(sender As Object, e As EventArgs) Handles UltraGrid1.AfterRowActivate

        If UltraGrid1.Rows.Count > 0 Then

            sStocks.Visible = True
            Dranovik1.mFctRec = UltraGrid1.ActiveRow.Cells.Item("Recno").Value
            DranovikX.XUSE(Dranovik1.fPCFENT, "SHARE")

            sx_Go(Dranovik1.mFctRec)

            ' Type "$" is also shown as Fatura. Any unlisted code is displayed after "Unknown".
            Select Case sx_GetString("F_TYPE")
                Case "F"
                    sDocName.Text = "Fatura"
                Case "G"
                    sDocName.Text = "Guia de Remessa"
                Case "C"
                    sDocName.Text = "Nota de Crédito"
                Case "D"
                    sDocName.Text = "Nota de Débito"
                Case "$"
                    sDocName.Text = "Fatura"
                Case "T"
                    sDocName.Text = "Guia de Transporte"
                Case "P"
                    sDocName.Text = "Fatura Proforma"
                Case Else
                    sDocName.Text = "Unknown " & sx_GetString("F_TYPE")
            End Select

            sNumber.Text = sx_GetString("F_NUMBER")
            sInvDt.Value = xx_GetDateString("F_INV_DT")
            sPrazo.Text = sx_GetDouble("F_DAYS_PP")
            sVencDt.Value = xx_GetDateString("F_PREV_DT")
            sRecvdDt.Value = xx_GetDateString("F_RECVD_DT")

            sRef.Text = sx_GetString("F_REF")
            sDesct.Text = sx_GetDouble("F_DOWN")
            sDesctX.Text = sx_GetString("F_DOWN_X")
            sPortes.Text = sx_GetDouble("F_DIV")
            sPortesX.Text = sx_GetString("F_DIV_X")
            sPortesIva.Text = sx_GetDouble("F_DIV_I")
            sMoeda.Text = sx_GetString("F_MOEDA")
            sCambio.Text = sx_GetDouble("F_CAMBIO")
            sRecibos.Text = sx_GetString("F_RECNUM")
            ' The three comment lines are trimmed and joined with single spaces.
            sRemarks.Text = Trim(sx_GetString("F_COMM_1")) & " " & Trim(sx_GetString("F_COMM_2")) & " " & Trim(sx_GetString("F_COMM_3"))

            sMethod.Text = sx_GetString("F_METHOD")
            sVend.Text = sx_GetString("F_VEND")
            sRate.Text = sx_GetDouble("F_RATE")
            sClass.Text = sx_GetString("F_CLASS")
            sDept.Text = sx_GetString("F_DEPT")
            sRegion.Text = sx_GetString("F_REGION")
            sCond.Text = sx_GetString("F_CONDIT") & " " & Trim(sx_GetString("F_CONDIT_NM"))
            sPrint.Text = sx_GetDouble("F_PRINT")
            ' Unlike the grid, these amounts are not negated for credit notes. A credit note of
            ' 100 shows 100 here but -100 in the grid.
            Dranovik1.mTotLiq = sx_GetDouble("F_TOTLIQ")
            Dranovik1.mIvaAmt = sx_GetDouble("F_IVA")

            Dim mSemIva As Object = Dranovik1.mTotLiq - Dranovik1.mIvaAmt
            sSemIVA.Text = Format(mSemIva, "###,###,##0.00")
            sIVAAmt.Text = Format(Dranovik1.mIvaAmt, "###,###,##0.00")
            sComIva.Text = Format(Dranovik1.mTotLiq, "###,###,##0.00")

            Dim mProforma

            mProforma = sx_GetDouble("F_PROFORMA")
            sProforma.Text = Format(mProforma, "###,###,##0.00")

            Dim mRecvd

            mRecvd = sx_GetDouble("F_RECVD")
            sRecvd.Text = Format(mRecvd, "###,###,##0.00")

            ' The balance is total minus received. For example, 100 with 40 received gives 60.
            Dim mSaldo = Dranovik1.mTotLiq - mRecvd
            sSaldo.Text = Format(mSaldo, "###,###,##0.00")

            ' Get Document Status
            Dranovik1.mStatus = sx_GetString("F_STATUS")
            ' Status X, which the grid filter never admits, still has a label here.
            Select Case Dranovik1.mStatus
                Case "A"
                    sStatus.Text = "Aberto"
                Case "B"
                    sStatus.Text = "Pendente"
                Case "C"
                    sStatus.Text = "Fechado"
                Case "X"
                    sStatus.Text = "Contencioso"
                Case Else
                    sStatus.Text = "Unknown " & Dranovik1.mStatus
            End Select

            'Set CheckBox
            Dranovik1.mStockTp = sx_GetString("F_STOCK_TP")
            ' Only the value "S" ticks the stock box. Any other value, including blank, leaves it
            ' cleared.
            If Dranovik1.mStockTp = "S" Then
                sStocks.Checked = True
            Else
                sStocks.Checked = False
            End If

            ' The record number is stored again from the open record before the table is closed.
            Dranovik1.mFctRec = sx_RecNo()

            sx_Close()

        End If

    End Sub

End Class
