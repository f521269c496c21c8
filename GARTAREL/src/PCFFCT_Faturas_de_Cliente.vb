' Shows one client's documents (invoices, delivery notes, credit and debit notes and others) in a
' grid, with totals and a detail panel for the selected document. The client comes from the
' NORVALIA file at record mPointerP2, and the documents come from the PCFFCT file. Load and the
' Next/Prev buttons set zCliCode and zCliName and then call xShowDocs, which refills dataTable1
' and rebinds UltraGrid1. Activating a grid row reopens PCFFCT at that row's stored record number
' to fill the detail fields. Each routine opens its file with XUSE and closes it before returning,
' so no file stays open between events.
Imports Apollo

Partial Public Class PCFFCT_Faturas_de_Cliente
    Inherits Form

    Private Sub PCFFCT_Faturas_de_Cliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Columns are created once here; xShowDocs only clears and refills the rows, so it must
        ' not run before Load has built them.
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


        ' Only the client's code and name are read, from the record saved in mPointerP2; the file
        ' is closed again straight away.
        XUSE(fNORVALIA, "SHARE")

        ApolloAPI.sx_Go(mPointerP2)
        zCliCode = ApolloAPI.sx_GetString("C_CLIENT")
        zCliName = ApolloAPI.sx_GetString("C_NAME")
        ApolloAPI.sx_Close()
        ' By default the list shows all document types and statuses A, B and C.
        sTypes.CheckedIndex = 0
        sStatusA.Checked = True
        sStatusB.Checked = True
        sStatusC.Checked = True

        If mSmallScreen = True Then
            WindowState = FormWindowState.Maximized
        End If

        xShowDocs()

    End Sub

    ''' <summary>
    ''' Rebuilds the document list for zCliCode from the type choice and status checkboxes, updates
    ''' the three totals and picks an active row.
    ''' </summary>
    Function xShowDocs()

        NicePanel2.HeaderText = Trim(zCliCode) & " - " & Trim(zCliName)

        Cursor.Current = Cursors.WaitCursor

        ' Clearing first stops rows from piling up when the list is rebuilt after a filter or
        ' client change.
        dataTable1.Clear()

        XUSE(fPCFFCT, "SHARE")

        ' Index 0 seeks the client in tag PCFFCT2 to list all types. The other indexes seek in tag
        ' PCFFCTC with a type letter followed by the client code, e.g. index 1 seeks "F" &
        ' zCliCode.
        Select Case sTypes.CheckedIndex
            Case 0
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFCT2"))
                ApolloAPI.sx_Seek(zCliCode)
            Case 1
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFCTC"))
                ApolloAPI.sx_Seek("F" & zCliCode)
            Case 2
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFCTC"))
                ApolloAPI.sx_Seek("G" & zCliCode)
            Case 3
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFCTC"))
                ApolloAPI.sx_Seek("C" & zCliCode)
            Case 4
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFCTC"))
                ApolloAPI.sx_Seek("D" & zCliCode)
            Case 5
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFCTC"))
                ApolloAPI.sx_Seek("P" & zCliCode)
            Case 6
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFCTC"))
                ApolloAPI.sx_Seek("T" & zCliCode)

        End Select

        ' Running totals over the shown rows only; they feed the labels after the loop.
        Dim ValorT As Object = 0
        Dim RecebidoT As Object = 0
        Dim NumDocs As Object = 0

        ' The scan stops at end of file or as soon as the client on the record is no longer
        ' zCliCode.
        Do While ApolloAPI.sx_GetString("F_CLIENT") = zCliCode And Not ApolloAPI.sx_Eof

            mStatus = ApolloAPI.sx_GetString("F_STATUS")

            Dim mShow As Object = False

            ' Only statuses A, B and C can be shown, so records with any other status, such as X,
            ' are always skipped.
            If sStatusA.Checked = True And mStatus = "A" Then mShow = True
            If sStatusB.Checked = True And mStatus = "B" Then mShow = True
            If sStatusC.Checked = True And mStatus = "C" Then mShow = True

            If mShow = True Then

                Dim NewRow As DataRow
                NewRow = dataTable1.NewRow()

                mType = ApolloAPI.sx_GetString("F_TYPE")
                mTotLiq = ApolloAPI.sx_GetDouble("F_TOTLIQ")
                ' Credit notes are made negative in the list and totals. For example, F_TOTLIQ
                ' 123.00 and F_IVA 23.00 show as Valor -123.00 and Iva -23.00.
                If mType = "C" Then mTotLiq *= -1 'Nota de Crédito
                mIvaAmt = ApolloAPI.sx_GetDouble("F_IVA")
                If mType = "C" Then mIvaAmt *= -1 'Nota de Crédito
                Dim Recebido As Object = ApolloAPI.sx_GetDouble("F_RECVD")
                ' Recebido is not negated, so a credit note of -123.00 with nothing received gives
                ' Saldo -123.00.
                Dim Saldo As Object = mTotLiq - Recebido
                ' The net amount is the total minus VAT, e.g. 123.00 - 23.00 = 100.00 in Liquido.
                mLiq = mTotLiq - mIvaAmt
                NewRow("Data") = xx_GetDateString("F_INV_DT")
                NewRow("Tipo") = mType
                NewRow("Numero") = ApolloAPI.sx_GetString("F_NUMBER")
                NewRow("Sit") = mStatus
                NewRow("Liquido") = Format(mLiq, "###,###,##0.00")
                NewRow("IVA") = Format(mIvaAmt, "###,###,##0.00")
                NewRow("Valor") = Format(mTotLiq, "###,###,##0.00")
                NewRow("Vencimento") = xx_GetDateString("F_RECVD_DT")
                NewRow("Recebido") = Format(Recebido, "###,###,##0.00")
                NewRow("Saldo") = Format(Saldo, "###,###,##0.00")
                NewRow("Moeda") = ApolloAPI.sx_GetString("F_MOEDA")
                NewRow("Vend") = ApolloAPI.sx_GetString("F_VEND")
                NewRow("Stocks") = ApolloAPI.sx_GetString("F_STOCK_TP")
                ValorT += mTotLiq
                RecebidoT += Recebido
                ' The record number is kept so AfterRowActivate can go straight back to this
                ' document.
                NewRow("Recno") = ApolloAPI.sx_RecNo
                dataTable1.Rows.Add(NewRow)
                NumDocs += 1

            End If

            ' When one type is selected, the loop must end once the next record has another type.
            ' Going to the bottom and skipping one more sets Eof, which the Do While condition
            ' then catches.
            ApolloAPI.sx_Skip(1)

            'Apenas para o tipo desejado
            '----------------------------
            Select Case sTypes.CheckedIndex
                Case 1
                    If ApolloAPI.sx_GetString("F_TYPE") <> "F" Then
                        ApolloAPI.sx_GoBottom()
                        ApolloAPI.sx_Skip(1)
                    End If
                Case 2
                    If ApolloAPI.sx_GetString("F_TYPE") <> "G" Then
                        ApolloAPI.sx_GoBottom()
                        ApolloAPI.sx_Skip(1)
                    End If
                Case 3
                    If ApolloAPI.sx_GetString("F_TYPE") <> "C" Then
                        ApolloAPI.sx_GoBottom()
                        ApolloAPI.sx_Skip(1)
                    End If
                Case 4
                    If ApolloAPI.sx_GetString("F_TYPE") <> "D" Then
                        ApolloAPI.sx_GoBottom()
                        ApolloAPI.sx_Skip(1)
                    End If
                Case 5
                    If ApolloAPI.sx_GetString("F_TYPE") <> "P" Then
                        ApolloAPI.sx_GoBottom()
                        ApolloAPI.sx_Skip(1)
                    End If
                Case 6
                    If ApolloAPI.sx_GetString("F_TYPE") <> "T" Then
                        ApolloAPI.sx_GoBottom()
                        ApolloAPI.sx_Skip(1)
                    End If
            End Select

        Loop

        ' All work areas are closed here, not only PCFFCT.
        ApolloAPI.sx_CloseAll()

        ' Saldo2 is the balance over the shown documents: the total value minus the total
        ' received.
        Dim Saldo2 As Object = ValorT - RecebidoT
        sTotFaturas.Text = Format(ValorT, "##,###,###.##")
        sTotRecebido.Text = Format(RecebidoT, "##,###,###.##")
        sTotSaldo.Text = Format(Saldo2, "##,###,###.##")

        UltraGrid1.DataSource = dataTable1

        ' With no rows, xClearData is called instead of activating a row.
        If NumDocs = 0 Then
            xClearData()
        Else
            ' With more than 10 rows, the active row is Count - 9. For example, 15 rows activates
            ' index 6, so the last nine rows (6 to 14) are in view. Otherwise the first row is
            ' used.
            If UltraGrid1.Rows.Count > 10 Then
                UltraGrid1.ActiveRow() = UltraGrid1.Rows((UltraGrid1.Rows.Count - 9))
            Else
                UltraGrid1.ActiveRow() = UltraGrid1.Rows(0)
            End If
            ' Activating fires AfterRowActivate, which fills the detail panel for that row.
            UltraGrid1.ActiveRow().Activate()
        End If


        Cursor.Current = Cursors.Default


    End Function

    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        btnReturn.Enabled = False
        Dispose()
    End Sub

    ''' <summary>
    ''' Any change of the type choice rebuilds the list at once.
    ''' </summary>
    Private Sub sTypes_ValueChanged(sender As Object, e As EventArgs) Handles sTypes.ValueChanged
        xShowDocs()
    End Sub

    ''' <summary>
    ''' Moves to the next client in the NORVALIA order given by mSeqP and redisplays its documents.
    ''' </summary>
    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click

        XUSE(fNORVALIA, "SHARE")

        ' A mSeqP value other than 1, 2 or 3 leaves the order as XUSE set it.
        Select Case mSeqP 'Order
            Case 1
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA1"))
            Case 2
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA2"))
            Case 3
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA3"))
        End Select

        ApolloAPI.sx_Go(mPointerP2)
        ApolloAPI.sx_Skip(1)

        ' At end of file the current client and mPointerP2 stay unchanged; only a message is
        ' shown.
        If ApolloAPI.sx_Eof <> 0 Then
            ApolloAPI.sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Return
        End If

        ' mPointerP2 is updated before the file is closed, so later Next/Prev steps start from
        ' this client.
        mPointerP2 = ApolloAPI.sx_RecNo
        zCliCode = ApolloAPI.sx_GetString("C_CLIENT")
        zCliName = ApolloAPI.sx_GetString("C_NAME")

        ApolloAPI.sx_Close()

        xClearData()
        xShowDocs()


    End Sub

    ''' <summary>
    ''' Mirrors btnNext_Click, but steps one record back and stops at the beginning of the file.
    ''' </summary>
    Private Sub btnPrev_Click(sender As Object, e As EventArgs) Handles btnPrev.Click

        XUSE(fNORVALIA, "SHARE")

        Select Case mSeqP 'Order
            Case 1
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA1"))
            Case 2
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA2"))
            Case 3
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA3"))
        End Select

        ApolloAPI.sx_Go(mPointerP2)
        ApolloAPI.sx_Skip(-1)

        ' At the beginning of the file the current client and mPointerP2 stay unchanged.
        If ApolloAPI.sx_Bof <> 0 Then
            ApolloAPI.sx_Close()
            MsgBox("Inicio do Ficheiro", MsgBoxStyle.Information)
            Return
        End If

        mPointerP2 = ApolloAPI.sx_RecNo
        zCliCode = ApolloAPI.sx_GetString("C_CLIENT")
        zCliName = ApolloAPI.sx_GetString("C_NAME")

        ApolloAPI.sx_Close()

        xClearData()
        xShowDocs()

    End Sub

    Private Sub PCFFCT_Faturas_de_Cliente_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Dispose()
    End Sub

    ''' <summary>
    ''' Fills the detail panel from the PCFFCT record whose number is stored in the active row's
    ''' Recno cell.
    ''' </summary>
    Private Sub UltraGrid1_AfterRowActivate(sender As Object, e As EventArgs) Handles UltraGrid1.AfterRowActivate

        If UltraGrid1.Rows.Count > 0 Then

            sStocks.Visible = True

            mFctRec = UltraGrid1.ActiveRow.Cells("Recno").Value

            XUSE(fPCFFCT, "SHARE")

            ApolloAPI.sx_Go(mFctRec)

            ' Both "F" and "$" are shown as Fatura. Unlisted codes show as "Unknown" followed by
            ' the code.
            Select Case ApolloAPI.sx_GetString("F_TYPE")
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
                    sDocName.Text = "Unknown " & ApolloAPI.sx_GetString("F_TYPE")
            End Select

            sNumber.Text = ApolloAPI.sx_GetString("F_NUMBER")
            sInvDt.Value = xx_GetDateString("F_INV_DT")
            sPrazo.Text = ApolloAPI.sx_GetDouble("F_DAYS_PP")
            sVencDt.Value = xx_GetDateString("F_PREV_DT")
            sRecvdDt.Value = xx_GetDateString("F_RECVD_DT")
            sRef.Text = ApolloAPI.sx_GetString("F_REF")
            sDesct.Text = ApolloAPI.sx_GetDouble("F_DOWN")
            sDesctX.Text = ApolloAPI.sx_GetString("F_DOWN_X")
            sPortes.Text = ApolloAPI.sx_GetDouble("F_DIV")
            sPortesX.Text = ApolloAPI.sx_GetString("F_DIV_X")
            sPortesIva.Text = ApolloAPI.sx_GetDouble("F_DIV_I")
            sMoeda.Text = ApolloAPI.sx_GetString("F_MOEDA")
            sCambio.Text = ApolloAPI.sx_GetDouble("F_CAMBIO")
            sRecibos.Text = ApolloAPI.sx_GetString("F_RECNUM")
            ' The three comment fields are trimmed and joined with single spaces.
            sRemarks.Text = Trim(ApolloAPI.sx_GetString("F_COMM_1")) & " " & Trim(ApolloAPI.sx_GetString("F_COMM_2")) & " " & Trim(ApolloAPI.sx_GetString("F_COMM_3"))
            sMethod.Text = ApolloAPI.sx_GetString("F_METHOD")
            sVend.Text = ApolloAPI.sx_GetString("F_VEND")
            sRate.Text = ApolloAPI.sx_GetDouble("F_RATE")
            sClass.Text = ApolloAPI.sx_GetString("F_CLASS")
            sDept.Text = ApolloAPI.sx_GetString("F_DEPT")
            sRegion.Text = ApolloAPI.sx_GetString("F_REGION")
            sCond.Text = ApolloAPI.sx_GetString("F_CONDIT") & " " & Trim(ApolloAPI.sx_GetString("F_CONDIT_NM"))
            sPrint.Text = ApolloAPI.sx_GetDouble("F_PRINT")

            ' Unlike the grid, amounts here are not negated for credit notes, so they show as
            ' stored.
            mTotLiq = ApolloAPI.sx_GetDouble("F_TOTLIQ")
            mIvaAmt = ApolloAPI.sx_GetDouble("F_IVA")

            ' The amount without VAT is the total minus VAT, e.g. 123.00 - 23.00 = 100.00.
            Dim SemIva As Object = mTotLiq - mIvaAmt

            sSemIVA.Text = Format(SemIva, "###,###,##0.00")
            sIVAAmt.Text = Format(mIvaAmt, "###,###,##0.00")
            sComIva.Text = Format(mTotLiq, "###,###,##0.00")

            Dim mProforma As Object = ApolloAPI.sx_GetDouble("F_PROFORMA")
            sProforma.Text = Format(mProforma, "###,###,##0.00")

            Dim mRecvd As Object = ApolloAPI.sx_GetDouble("F_RECVD")
            sRecvd.Text = Format(mRecvd, "###,###,##0.00")

            ' The balance is the total minus the amount received, e.g. 123.00 - 50.00 = 73.00.
            Dim mSaldo As Object = mTotLiq - mRecvd
            sSaldo.Text = Format(mSaldo, "###,###,##0.00")

            mStatus = ApolloAPI.sx_GetString("F_STATUS")
            ' Unlike the list filter, status X is shown here as Contencioso.
            Select Case mStatus
                Case "A"
                    sStatus.Text = "Aberto"
                Case "B"
                    sStatus.Text = "Pendente"
                Case "C"
                    sStatus.Text = "Fechado"
                Case "X"
                    sStatus.Text = "Contencioso"
                Case Else
                    sStatus.Text = "Unknown " & mStatus
            End Select

            mStockTp = ApolloAPI.sx_GetString("F_STOCK_TP")
            ' The Stocks box is checked only when F_STOCK_TP is exactly "S".
            If mStockTp = "S" Then
                sStocks.Checked = True
            Else
                sStocks.Checked = False
            End If

            mFctRec = ApolloAPI.sx_RecNo
            ApolloAPI.sx_Close()

        End If

    End Sub

End Class
