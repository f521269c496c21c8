Imports Apollo.ApolloAPI

Public Class PCF113_Anula_Documento
    ''' <summary>
    ''' Holds the grid's data, keyed by line number. Adding a row whose Linha value already exists
    ''' raises a constraint exception, so each line value must be unique within a document.
    ''' </summary>
    Dim xTable2 As New DataTable("Items")
    ''' <summary>
    ''' Holds the header's stock flag as it was before cancellation. xAnulaDoc reads it again before
    ''' writing "N", so the decision to recalculate uses the pre-cancel value.
    ''' </summary>
    Dim mStocksOriginal As String
    Dim mStk As String
    ''' <summary>
    ''' Builds the grid's untyped string columns before loading data, so the rows added by
    ''' xLoadDocumentData have somewhere to go.
    ''' </summary>
    Private Sub PCF113_Anula_Documento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim column As DataColumn = xTable2.Columns.Add("Linha")
        Dim pk(0) As DataColumn
        pk(0) = column
        xTable2.PrimaryKey = pk
        xTable2.Columns.Add("Produto")
        xTable2.Columns.Add("Nome")
        xTable2.Columns.Add("Quant")
        xTable2.Columns.Add("Valor")

        Label2.Text = "Esta opção coloca um documento na situação D (Anulado)" & vbCrLf & vbCrLf & _
                      "São repostos os stocks, a entrada em contas correntes é eliminada e a encomenda de cliente passa de novo à situação pendente" & vbCrLf & vbCrLf & _
                      "O documento pode ser impresso com os dizeres Documento Anulado mas não pode ser alterado ou apagado do ficheiro de Faturas."

        xLoadDocumentData()

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click
        ' Only the first reason line is required. The second one may be blank and is appended to
        ' the first when saved.
        If Len(Trim(sMotivo1.Text)) = 0 Then
            MsgBox("Motivo da Anulação tem de ser entrado", MsgBoxStyle.Exclamation)
        ElseIf MsgBox("Tem a certeza que quer ANULAR este documento?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            xAnulaDoc()
        End If

    End Sub

#Region "Document Data Loading"
    ''' <summary>
    ''' Opens the header table in shared mode at the stored record pointer, copies its fields into
    ''' the controls, closes it, and then lists the movement lines whose type is "2" and whose
    ''' number matches the document.
    ''' </summary>
    Function xLoadDocumentData()
        Dim xRet


        If Trim(xRet) <> "" Then
            MsgBox(xRet, MsgBoxStyle.Information)
        End If

        DranovikX.XUSE(Dranovik1.fPCFFCT, "SHARE")
        sx_Go(Dranovik1.mPointer1)
        '-------------------------------------
        '
        '           Get Main Information
        '
        Dranovik1.mCliCode = sx_GetString("F_CLIENT")
        Dranovik1.mCliName = sx_GetString("F_NAME")
        Dranovik1.mNumber = sx_GetString("F_NUMBER")
        Dranovik1.mStatus = sx_GetString("F_STATUS")
        Dranovik1.mType = sx_GetString("F_TYPE")

        If Dranovik1.mType = "P" Then ' Nota Proforma de Venda
            Label20.Text = "% Proforma" & Chr(34)
        End If

        sNumber.Text = Dranovik1.mNumber
        sCompany.Text = Dranovik1.mCliName
        sContact.Text = ""
        ' CDate raises an exception if the stored invoice date string cannot be converted.
        Dim xDate As Date = CDate(xx_GetDateString("F_INV_DT"))
        sDate.Text = xx_GetDateString("F_INV_DT")
        sRef.Text = sx_GetString("F_REF")
        sPrazo.Text = sx_GetDouble("F_DAYS_PP")
        sMethod.EditText = sx_GetString("F_METHOD")
        sVend.EditText = sx_GetString("F_VEND")
        sClass.EditText = sx_GetString("F_CLASS")
        sGroup.Text = sx_GetString("F_GROUP")
        sDown.Text = sx_GetDouble("F_DOWN")
        sDownX.Text = sx_GetString("F_DOWN_X")
        sDiv.Text = sx_GetDouble("F_DIV")
        sDivX.Text = sx_GetString("F_DIV_X")
        sDivI.Text = sx_GetDouble("F_DIV_X")

        ' Any stock flag other than "S", including blank, selects the second option.
        If sx_GetString("F_STOCK_TP") = "S" Then
            sStocks.CheckedIndex = 0
        Else
            sStocks.CheckedIndex = 1
        End If
        mStocksOriginal = sx_GetString("F_STOCK_TP")
        Label56.Text = sx_GetString("F_MOEDA")	'Apenas como Display
        If Dranovik1.mStatus = "C" Or Dranovik1.mStatus = "X" Then
            IIf(Trim(sx_GetString("F_RECVD_DT")) = "", Dranovik1.mNodate, xx_GetDateString("F_RECVD_DT"))
            IIf(Trim(sx_GetString("F_PREV_DT")) = "", Dranovik1.mNodate, xx_GetDateString("F_PREV_DT"))
        Else
            Dim xToday As Date
            xToday = Today
            IIf(Trim(sx_GetString("F_PREV_DT")) = "", Dranovik1.mNodate, xx_GetDateString("F_PREV_DT"))
        End If
        ' Profit is the net total minus VAT minus cost, for example 123 - 23 - 60 = 40.
        Dranovik2.mLucro = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA") - sx_GetDouble("F_TOTCUS")
        Dim xDebito As Double = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_RECVD")
        Dim xSemIva As Double = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
        ' The header table is closed before the movement table is opened, so the sx_ calls that
        ' follow act on the movement table.
        sx_Close()

        Dranovik1.mMargem = 0
        ' Emptying the table before reloading avoids duplicate-key errors if the load runs again.
        xTable2.Clear()

        DranovikX.XUSE(Dranovik1.fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOVB"))
        sx_SetDeleted(-1)
        ' The seek key is "2" plus the document number. The loop ends at the first record whose
        ' type or number differs, or at end of file.
        sx_Seek("2" & Dranovik1.mNumber)
        While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = Dranovik1.mNumber And sx_Eof() = 0
            Dim xRow As DataRow = xTable2.NewRow()
            Dranovik1.mQuant = sx_GetDouble("A_QUANT")
            Dranovik1.mUnit = sx_GetDouble("A_UNIT")
            ' The line value is quantity times unit price, for example 3 × 12.50 = 37.50, shown as
            ' "37.50". The quantity format has no decimals, and a zero quantity prints as blank.
            Dim xValorPa = Dranovik1.mQuant * Dranovik1.mUnit

            xRow("Linha") = sx_GetString("A_LINHA")
            xRow("Produto") = sx_GetString("A_PRODUCT")
            xRow("Nome") = sx_GetString("A_DESC_1")
            xRow("Quant") = Format(sx_GetDouble("A_QUANT"), "###,###,###")
            xRow("Valor") = Format(xValorPa, "###,###,##0.00")

            xTable2.Rows.Add(xRow)
            sx_Skip(1)
        End While

        sx_Close()


        Grid2.DataSource = xTable2

    End Function
#End Region

#Region "Anula Documento"
    ''' <summary>
    ''' Runs after confirmation. It updates the header first, then the current account, then each
    ''' movement line along with its dependent order, product and cable records, and finally the
    ''' stock recalculation and the hash.
    ''' </summary>
    Public Function xAnulaDoc()
        DranovikX.XUSE(Dranovik1.fPCFFCT, "RW")
        sx_Go(Dranovik1.mPointer1)
        ' Locks the header record before the fields are rewritten.
        sx_Rlock(Dranovik1.mPointer1)
        mStocksOriginal = sx_GetString("F_STOCK_TP")

        sx_PutString("F_STATUS", "D")
        sx_PutDateString("F_STAT_DT", Today.ToShortDateString)
        sx_PutString("F_STAT_HR", Now.ToString)
        sx_PutString("F_STAT_OP", Dranovik1.mOper)
        sx_PutString("F_STOCK_TP", "N")

        ' The two reason lines are joined with no separator.
        sx_PutString("F_MOTIVO", sMotivo1.Text & sMotivo2.Text)

        'Cancelar Crédito Visto que a Fatura é anulada
        sx_PutDouble("F_RECVD", 0)
        sx_PutDateString("F_RECVD_DT", Dranovik1.mNodate)

        sx_PutDateString("F_PREV_DT", Dranovik1.mNodate)
        sx_PutString("F_DOCUM", Space(20))
        sx_Close()

        ' InStr returns a position, and any nonzero position counts as True. Types F, C and D
        ' match, and an empty type also matches because InStr returns 1 for an empty search
        ' string.
        If InStr("FCD", Dranovik1.mType) Then
            DranovikX.XUSE(Dranovik1.fPCFCUR, "RW")
            sx_SetOrder(sx_TagArea("PCFCUR2"))
            ' Seeks on document type plus number. Only the first matching current-account record
            ' is deleted.
            sx_Seek(Dranovik1.mType & Dranovik1.mNumber)
            If sx_Eof = 0 Then
                sx_Rlock(sx_RecNo)
                sx_Delete()
            End If
            sx_Close()
        End If

        ' Opens all six tables read-write, each with its own index order. The returned handles are
        ' later passed to sx_Select to switch the active table without losing its position.
        Dim xFMOV As Object = DranovikX.XUSE(Dranovik1.fPCFMOV, "RW") : sx_SetOrder(sx_TagArea("PCFMOV2")) 'A_TYPE+A_NUMBER+CHAR(A_STATUS)+DTOS(A_DATE)	
        Dim xFECL As Object = DranovikX.XUSE(Dranovik1.fPCFECL, "RW") : sx_SetOrder(sx_TagArea("PCFECL1")) 'E_ENC	
        Dim xFICL As Object = DranovikX.XUSE(Dranovik1.fPCFICL, "RW") : sx_SetOrder(sx_TagArea("PCFICL5")) 'I_TYPE+"2"+I_NUMBER+I_PRODUCT+I_LINHA	
        Dim xFPRO As Object = DranovikX.XUSE(Dranovik1.fPCFPRO, "RW") : sx_SetOrder(sx_TagArea("PCFPRO1")) 'P_PRODUCT	
        Dim xFCOR As Object = DranovikX.XUSE(Dranovik1.fPCFCOR, "RW") : sx_SetOrder(sx_TagArea("PCFCOR4")) 'CO_DOC+CO_PROD	
        Dim xFBOB As Object = DranovikX.XUSE(Dranovik1.fPCFBOB, "RW") : sx_SetOrder(sx_TagArea("PCFBOB1")) 'cabos +disc

        sx_Select(xFMOV)
        sx_Seek("2" & Dranovik1.mNumber)
        While (sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = Dranovik1.mNumber) And Not sx_Eof()
            sx_Rlock(sx_RecNo)
            ' The line's stock flag is read before being set to "N". Only lines that had moved
            ' stock ("S") restore quantities further down.
            Dim xStkTp = sx_GetString("A_STOCK_TP")
            sx_PutString("A_STATUS", "D")
            sx_PutString("A_STOCK_TP", "N")
            Dim xType = sx_GetString("A_DOC_TP")
            Dim xDesc2 = sx_GetString("A_DESC_2")
            Dim xDesc3 = sx_GetString("A_DESC_3")
            Dim xCabo = sx_GetString("A_CABO")
            Dranovik1.mCliCode = sx_GetString("A_CLIENT")

            Dim xEncNum As String = sx_GetString("A_ENCNUM") 'entrega efectiva
            Dim xEncLin As String = sx_GetString("A_ENCLIN")
            Dranovik1.mProduct = sx_GetString("A_PRODUCT")
            Dranovik1.mQuant = sx_GetDouble("A_QUANT")
            Dim xLinha As String = sx_GetString("A_LINHA")
            xDesc3 = sx_GetString("A_DESC_3")
            Dim xCorNum As String = sx_GetString("A_CORNUM")
            Dim xUCorOpe As String
            xDesc2 = sx_GetString("A_DESC_2")
            ' A_DESC_2 is split into two parts. The first four characters are an operation code
            ' and characters 5 to 24, trimmed, are a reel key. For example, "BOB/R12" gives "BOB/"
            ' and "R12".
            xUCorOpe = Mid(xDesc2, 1, 4)
            xDesc2 = Trim(Mid(xDesc2, 5, 20))
            If xStkTp = "S" Then
                ' A line needs an order number to restore the order, and line "999" is never
                ' restored.
                If Len(Trim(xEncNum)) <> 0 And xLinha <> "999" Then
                    sx_Select(xFICL)
                    ' The key is order number plus product plus order line, matching the PCFICL5
                    ' order.
                    sx_Seek(xEncNum & Dranovik1.mProduct & xEncLin)
                    If sx_Found = -1 Then
                        sx_Rlock(sx_RecNo)
                        Dim xEntreg As Double = sx_GetDouble("I_ENTREGUE")

                        ' Delivered quantity goes down by the cancelled quantity, for example 10 -
                        ' 4 = 6. The item is reopened with status "A".
                        sx_PutDouble("I_ENTREGUE", xEntreg - Dranovik1.mQuant)
                        sx_PutString("I_STATUS", "A")
                        ' The delivery document reference is cleared only if it points to this
                        ' document, so links to other invoices stay intact.
                        If sx_GetString("I_DOC") = Dranovik1.mNumber Then
                            sx_PutString("I_DOC", Space(10))
                            sx_PutDateString("I_DOC_DT", Dranovik1.mNodate)
                        End If
                        sx_PutString("I_FLAG", "C")
                    End If
                    sx_Select(xFECL)
                    sx_Seek(xEncNum)
                    If sx_Found = -1 Then
                        sx_Rlock(sx_RecNo)
                        sx_PutString("E_STATUS", "A")

                        Dim xTotEnc As Double = sx_GetDouble("E_TOTENC")
                        Dim xTotRec As Double = sx_GetDouble("E_TOTREC")

                        ' The quantity moves back from received to ordered. With 4 units, E_TOTENC
                        ' goes from 5 to 9 and E_TOTREC goes from 12 to 8.
                        sx_PutDouble("E_TOTENC", xTotEnc + Dranovik1.mQuant)
                        sx_PutDouble("E_TOTREC", xTotRec - Dranovik1.mQuant)
                    End If
                End If

                sx_Select(xFPRO)
                sx_Seek(Dranovik1.mProduct)
                If sx_Found = -1 Then
                    Dim xStkPen As Double = sx_GetDouble("P_STK_PEN") 'devolve stock pendente ao produto
                    sx_Rlock(sx_RecNo)
                    ' The product's pending stock goes up by the cancelled quantity.
                    sx_PutString("P_STK_PEN", xStkPen + Dranovik1.mQuant)
                End If
            End If

            ' Cable handling applies only to cable lines that moved stock. It deletes the linked
            ' cut record and adds the quantity back to the reel.
            If xCabo = "S" And xStkTp = "S" Then
                If Len(Trim(xCorNum)) > 0 Then
                    sx_Select(xFCOR)
                    sx_Seek(xCorNum)
                    If sx_Found = -1 Then
                        sx_Rlock(sx_RecNo)
                        sx_Delete()
                    End If
                End If
                If xUCorOpe = "BOB/" Then
                    sx_Select(xFBOB)
                    sx_Seek(xDesc2)
                    If sx_Found = -1 Then
                        ' The reel is credited only if its product code matches this line's
                        ' product.
                        If (Len(Trim(sx_GetString("B_PRODUCT"))) > 0 And Trim(sx_GetString("B_PRODUCT")) = Trim(Dranovik1.mProduct)) Then
                            Dranovik1.mQtyActual = sx_GetDouble("B_CORTES")
                            sx_Rlock(sx_RecNo)
                            sx_PutDouble("B_CORTES", Dranovik1.mQtyActual + Dranovik1.mQuant)
                        End If
                    End If
                End If

            End If
            ' Selects the movement table again so that Skip advances the line loop and not the
            ' last table that was used.
            sx_Select(xFMOV)

            sx_Skip(1)


        End While
        ' Closes every open table before the recalculation opens the movement table again.
        sx_CloseAll()
        'Now acerta Stock Que é calculado ao contrário
        If mStocksOriginal = "S" Then
            xRecalcula()
        End If

        '-------------------------------------------------
        '           HASH CODE
        '-------------------------------------------------
        Dranovik1.mHashCode = ""
        Dranovik1.mHashString = ""
        'calcula Hash e update Record***********************************
        If Dranovik3.xOpenSSL = True Then
            ' Writes Dranovik1.mHashCode into F_HASH on the same header record and shows the value
            ' and its length.
            DranovikX.XUSE(Dranovik1.fPCFFCT, "RW")
            sx_Go(Dranovik1.mPointer1)
            sx_Rlock(sx_RecNo)
            sx_PutString("F_HASH", Dranovik1.mHashCode)
            sx_Close()
            MsgBox(Dranovik1.mHashCode & vbCrLf & "Len: " & Str(Len(Trim(Dranovik1.mHashCode))))
        Else
            MsgBox("Problema no cálculo do Hash", MsgBoxStyle.Critical)
        End If

        MsgBox("Documento Anulado", MsgBoxStyle.Information)
        ' Closes the form after cancellation, so it cannot be run again on the same document.
        Me.Dispose()

    End Function

#End Region

    ''' <summary>
    ''' Walks the lines using PCFMOV1 with the key type "2" plus client plus number plus document
    ''' type, and collects product codes into slots 1..x (slot 0 is unused). It then calls xPmReca
    ''' once per collected code, from last to first. A product that appears on several lines is
    ''' collected and processed once per line.
    ''' </summary>
    Function xRecalcula()
        'Monta vector
        Dim vDeleted(0) As String
        Dim x As Integer = 0
        'Mudar ordem do MOV PARA RQ+ENC+TIPO+LINHA
        Dim xFMOV = DranovikX.XUSE(Dranovik1.fPCFMOV, "SHARE") : sx_SetOrder(sx_TagArea("PCFMOV1"))
        Dim xCurEnc = Dranovik1.mNumber
        sx_Seek("2" & Dranovik1.mCliCode & Dranovik1.mNumber & Dranovik1.mType)
        While sx_GetString("A_TYPE") = "2" And sx_GetString("A_CLIENT") = Dranovik1.mCliCode And sx_GetString("A_NUMBER") = xCurEnc And sx_GetString("A_DOC_TP") = Dranovik1.mType And Not sx_Eof()

            ' Lines with a blank product, which are services, are skipped. The eco product set in
            ' Dranovik1.mEcoProd is skipped too.
            If Len(Trim(sx_GetString("A_PRODUCT"))) <> 0 Then 'exclui serviços
                If Len(Trim(Dranovik1.mEcoProd)) <> 0 And Trim(sx_GetString("A_PRODUCT")) = Trim(Dranovik1.mEcoProd) Then
                    'escusa de recalcular toda a fact com eco
                Else
                    x += 1
                    ReDim Preserve vDeleted(x)
                    vDeleted(x) = sx_GetString("A_PRODUCT")
                End If
            End If
            sx_Skip(1)
        End While
        sx_Close()

        While x > 0
            Dim xProd = vDeleted(x)
            ' A nonzero length is treated as True, so blank codes are not passed on.
            If Len(Trim(xProd)) Then
                xPmReca(xProd)
            End If
            sx_Select(xFMOV)
            x -= 1
        End While
        xRecalcula = 0
    End Function

    ''' <summary>
    ''' Receives one product code per call from xRecalcula.
    ''' </summary>
    Function xPmReca(w_uprod)

    End Function
End Class
