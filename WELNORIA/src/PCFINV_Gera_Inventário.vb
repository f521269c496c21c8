''' <summary>
''' Builds an inventory table from the product table, one appended record per product that passes
''' the filters. On load it fills the family grid from the family table and sets defaults. When the
''' date is today and the first warehouse option is chosen, generation takes each product's stock
''' straight from its stock fields. Otherwise it rebuilds stock and a weighted average cost by
''' replaying dated movements, and also transfers when a specific warehouse is chosen. The warehouse
''' letter in xLoc comes from sArm's handler; it is written to every record and used to match
''' movements and transfers. Generation opens its own work areas and closes them all at the end.
''' </summary>
Public Class PCFINV_Gera_Inventário

    ''' <summary>
    ''' Running quantity of the product being processed; it is reassigned at the start of each
    ''' product in both generation paths.
    ''' </summary>
    Private mStock As Double = 0
    ''' <summary>
    ''' Running weighted average unit cost, maintained only by the historical replay path.
    ''' </summary>
    Private mPmc As Double = 0
    ''' <summary>
    ''' Warehouse code set by sArm_ValueChanged: a single space for option 0, or a letter A to J for
    ''' options 1 to 10.
    ''' </summary>
    Private xLoc As String


    Private Sub PCFINV_Gera_Inventário_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Opens the family table shared and orders it by the PCFFAM1 tag, so grid rows follow that
        ' index order.
        DranovikX.XUSE(Dranovik1.fPCFFAM, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFFAM1"))

        sFamily.MaxVisible = 8

        Apollo.ApolloAPI.sx_GoTop()
        ' Row index for ItemText, kept in step with AddRow so each appended row is the one filled.
        Dim xItemList As Object = 0
        While Apollo.ApolloAPI.sx_Eof = 0
            sFamily.AddRow()
            sFamily.ItemText(xItemList, 0) = Apollo.ApolloAPI.sx_GetString("F_CODE")
            sFamily.ItemText(xItemList, 1) = Apollo.ApolloAPI.sx_GetString("F_NAME")

            xItemList = xItemList + 1

            Apollo.ApolloAPI.sx_Skip(1)
        End While
        Apollo.ApolloAPI.sx_Close()

        ' For this one contributor value, the exclusion box is prefilled with a comma-separated
        ' list of family codes.
        If Dranovik1.mContrib = "502012595" Then
            sExclude.Text = "AL,BK,DV,FM,MT,OB,PR,ZZ,EC"
        End If

        ' These defaults (today's date, option 0 for sArm) send generation down the fast path
        ' unless the user changes them.
        sDate.Text = Today.ToShortDateString
        sZeros.Checked = True
        sCustoType.CheckedIndex = 0
        sArm.CheckedIndex = 0
        Label3.Visible = False

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes the form without writing anything.
        Me.Dispose()
    End Sub

    Private Sub btnGera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGera.Click

        Dim a_Id, a_Inv, a_Mov, a_Trf, xLenFamily, xFamilyL, xStock, xZero, xMO, xLoc2, xGen, xFam, xList, xLenList, xItem, xListValor, xQuant, xUnit, xDesct, xDesct2, xDesct3, xDesct4, xIvaTp, xIva, xRound, xCustos, xType, xDate, xMoeda, xCambio As Object
        Dim xFamily As String
        Dim xcPmc, xnPmc, xxQuant As Object

        ' The family code length comes from the first entry of the exclusion list, e.g. "AL,BK"
        ' gives InStr 3, so length 2. Without a comma, the whole trimmed text is one code and may
        ' be at most 5 characters.
        If InStr(sExclude.Text, ",") > 0 Then
            xLenFamily = InStr(sExclude.Text, ",") - 1
        Else
            xLenFamily = Len(Trim(sExclude.Text))
            If xLenFamily > 5 Then
                MsgBox("Comprimento máximo da Família é 5", MsgBoxStyle.Exclamation)
                Dranovik1.mResult = "0"
                Exit Sub
            End If
        End If

        ' The whole list is kept; a product is excluded when its code prefix occurs anywhere in
        ' it, e.g. "ALX001" with length 2 gives "AL", found in "AL,BK".
        xFamily = Trim(sExclude.Text)

        Label3.Visible = True

        ' Fast path: current date and sArm option 0, so no movements need replaying.
        If sDate.Text = Today.ToShortDateString And sArm.CheckedIndex = 0 Then
            'apenas data de hoje sem movimentos

            Application.DoEvents()
            a_Id = DranovikX.XUSE(Dranovik1.fPCFPRO, "SHARE")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO1"))

            ' The inventory table is opened EXCLUSIVE because records are appended to it.
            a_Inv = DranovikX.XUSE(Dranovik1.fPCFINV, "EXCLUSIVE")

            Apollo.ApolloAPI.sx_Select(a_Id)
            ' With no family chosen the scan starts at the top; otherwise it seeks to the first
            ' product key starting with the family, and xFamilyL is kept for the stop test.
            If sFamily.EditText = "" Then
                Apollo.ApolloAPI.sx_GoTop()
                GoTo abaixo
            End If
            xFamilyL = Len(Trim(sFamily.EditText))
            Apollo.ApolloAPI.sx_Seek(Trim(sFamily.EditText))
abaixo:
            While Apollo.ApolloAPI.sx_Eof = 0
                xItem = Apollo.ApolloAPI.sx_GetString("P_PRODUCT")
                Label3.Text = xItem
                Label3.Refresh()
                Dranovik1.mProdName = Apollo.ApolloAPI.sx_GetString("P_NAME")
                ' Current stock is the initial stock plus the quantity field.
                mStock = Apollo.ApolloAPI.sx_GetDouble("P_STK_INI") + Apollo.ApolloAPI.sx_GetDouble("P_STK_QUA")

                xFam = Mid(Apollo.ApolloAPI.sx_GetString("P_PRODUCT"), 1, xLenFamily)
                xMO = Apollo.ApolloAPI.sx_GetString("P_MO")

                ' "s" means write the record. Zero stock with sZeros checked, an excluded family,
                ' or P_MO equal to "N" each switch it to "n".
                xList = "s"
                If sZeros.Checked = True And mStock = 0 Then xList = "n"
                If xFamily <> "" Then
                    If InStr(xFamily, xFam) > 0 Then
                        xList = "n"
                    End If
                End If

                If xMO = "N" Then
                    xList = "n"
                End If


                If xList = "s" Then

                    ' Cost type 0 uses P_EPMC, 1 uses P_VEN1E, and 2 writes zero.
                    If sCustoType.CheckedIndex = 0 Then
                        Dranovik1.mUnit = Apollo.ApolloAPI.sx_GetDouble("P_EPMC")
                    ElseIf sCustoType.CheckedIndex = 1 Then
                        Dranovik1.mUnit = Apollo.ApolloAPI.sx_GetDouble("P_VEN1E")
                    ElseIf sCustoType.CheckedIndex = 2 Then
                        Dranovik1.mUnit = 0
                    End If

                    ' Switches to the inventory area to append, lock and fill a record, then back
                    ' to the product area so Skip advances the product scan.
                    Apollo.ApolloAPI.sx_Select(a_Inv)
                    Apollo.ApolloAPI.sx_AppendBlank()
                    Apollo.ApolloAPI.sx_Rlock(Apollo.ApolloAPI.sx_RecNo())
                    Apollo.ApolloAPI.sx_PutString("I_PRODUCT", xItem)
                    Apollo.ApolloAPI.sx_PutString("I_NAME", Dranovik1.mProdName)
                    Apollo.ApolloAPI.sx_PutDouble("I_STOCK", mStock)
                    Apollo.ApolloAPI.sx_PutDouble("I_QUANT", mStock)
                    Apollo.ApolloAPI.sx_PutDouble("I_UNIT", Dranovik1.mUnit)
                    Apollo.ApolloAPI.sx_PutString("I_MOEDA", "EUR")
                    Apollo.ApolloAPI.sx_PutString("I_LOC", xLoc)
                    Apollo.ApolloAPI.sx_PutDouble("I_DESCT", 0)
                    Apollo.ApolloAPI.sx_PutDateString("I_DATE", Today)
                    Apollo.ApolloAPI.sx_PutString("I_TIME", Now.ToString("HH:mm:ss"))
                    Apollo.ApolloAPI.sx_PutString("I_OPER", Dranovik1.mOperID)
                    Apollo.ApolloAPI.sx_Select(a_Id)
                End If

                ' When a family is chosen, the first product whose prefix no longer matches makes
                ' GoBottom plus Skip(1) set Eof and end the loop. This relies on the PCFPRO1 order
                ' keeping a family's products together.
                Apollo.ApolloAPI.sx_Skip(1)
                If sFamily.EditText <> "" Then
                    If Mid(Apollo.ApolloAPI.sx_GetString("P_PRODUCT"), 1, xFamilyL) <> Trim(sFamily.EditText) Then
                        Apollo.ApolloAPI.sx_GoBottom()
                        Apollo.ApolloAPI.sx_Skip(1)
                    End If
                End If
            End While

            Apollo.ApolloAPI.sx_CloseAll()

        Else
            ' The date is validated here because the replay below calls CDate on it repeatedly.
            If Not IsDate(sDate.Text) Then
                MsgBox("Data inválida", MsgBoxStyle.Exclamation)
                Dranovik1.mResult = "0"
                Exit Sub
            End If
            ' Opens products, movements ordered by PCFMOV3 (sought by product code), transfers
            ' ordered by PCFTRF1, and the inventory table exclusively.
            a_Id = DranovikX.XUSE(Dranovik1.fPCFPRO, "SHARE")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO1"))

            a_Mov = DranovikX.XUSE(Dranovik1.fPCFMOV, "SHARE")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFMOV3"))

            a_Trf = DranovikX.XUSE(Dranovik1.fPCFTRF, "SHARE")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFTRF1"))

            a_Inv = DranovikX.XUSE(Dranovik1.fPCFINV, "EXCLUSIVE")

            Apollo.ApolloAPI.sx_Select(a_Id)
            If sFamily.EditText = "" Then
                Apollo.ApolloAPI.sx_GoTop()
                GoTo abaixo2
            End If
            xFamilyL = Len(Trim(sFamily.EditText))
            Apollo.ApolloAPI.sx_Seek(Trim(sFamily.EditText))
abaixo2:
            While Apollo.ApolloAPI.sx_Eof = 0
                xItem = Apollo.ApolloAPI.sx_GetString("P_PRODUCT")
                ' P_EPMC is kept as the fallback cost if the replayed average ends at zero.
                xListValor = Apollo.ApolloAPI.sx_GetDouble("P_EPMC")

                xMO = Apollo.ApolloAPI.sx_GetString("P_MO")

                Label3.Text = xItem
                Label3.Refresh()
                Dranovik1.mProdName = Apollo.ApolloAPI.sx_GetString("P_NAME")

                ' Option 0 starts from P_STK_INI. A specific warehouse starts from zero and is
                ' built only from its movements and transfers.
                If sArm.CheckedIndex = 0 Then
                    mStock = Apollo.ApolloAPI.sx_GetDouble("P_STK_INI")
                Else
                    mStock = 0
                End If

                ' Starting average cost is stock value divided by mEscEcu and by stock, e.g. 200 /
                ' 1 / 10 = 20. Zero stock gives cost 0 so no division by zero occurs.
                If mStock <> 0 Then
                    mPmc = Apollo.ApolloAPI.sx_GetDouble("P_STK_VAL") / Dranovik1.mEscEcu / mStock
                Else
                    mPmc = 0
                End If

                xFam = Mid(Apollo.ApolloAPI.sx_GetString("P_PRODUCT"), 1, xLenFamily)

                ' The zero-stock filter is applied after the replay, not here, because stock is
                ' not final yet.
                xList = "s"
                If xFamily <> "" Then
                    If InStr(xFamily, xFam) > 0 Then
                        xList = "n"
                    End If
                End If

                If xMO = "N" Then
                    xList = "n"
                End If

                If xList = "s" Then

                    ' Seeks the product's first movement and walks while A_PRODUCT matches and Eof
                    ' is not reached.
                    Apollo.ApolloAPI.sx_Select(a_Mov)
                    Apollo.ApolloAPI.sx_Seek(xItem)

                    While Apollo.ApolloAPI.sx_GetString("A_PRODUCT") = xItem And Apollo.ApolloAPI.sx_Eof = 0
                        ' Counts only movements with A_STOCK_TP "S", dated after mInicioStocks and
                        ' on or before the chosen date.
                        If Apollo.ApolloAPI.sx_GetString("A_STOCK_TP") = "S" And CDate(Dranovik4.xx_GetDateString("A_DATE")) > Dranovik1.mInicioStocks And CDate(Dranovik4.xx_GetDateString("A_DATE")) <= CDate(sDate.Text) Then
                            ' Option 0 accepts every location; otherwise only movements whose
                            ' A_LOC equals xLoc.
                            If sArm.CheckedIndex = 0 Then
                                xLoc2 = True
                            ElseIf Apollo.ApolloAPI.sx_GetString("A_LOC") = xLoc Then
                                xLoc2 = True
                            Else
                                xLoc2 = False
                            End If

                            If xLoc2 = True Then

                                Dranovik1.mLiq = 0
                                xQuant = Apollo.ApolloAPI.sx_GetDouble("A_QUANT")
                                xUnit = Apollo.ApolloAPI.sx_GetDouble("A_UNIT")
                                xDesct = Apollo.ApolloAPI.sx_GetDouble("A_DESCT")
                                xDesct2 = Apollo.ApolloAPI.sx_GetDouble("A_DESCT2")
                                xDesct3 = Apollo.ApolloAPI.sx_GetDouble("A_DESCT3")
                                xDesct4 = Apollo.ApolloAPI.sx_GetDouble("A_DESCT4")
                                xIvaTp = Apollo.ApolloAPI.sx_GetDouble("A_IVA_TP")
                                xIva = Apollo.ApolloAPI.sx_GetDouble("A_IVA")
                                xRound = Apollo.ApolloAPI.sx_GetInteger("A_ROUND")
                                xCustos = Apollo.ApolloAPI.sx_GetDouble("A_CUSTOS")
                                xMoeda = Apollo.ApolloAPI.sx_GetString("A_MOEDA")
                                xCambio = Apollo.ApolloAPI.sx_GetDouble("A_CAMBIO")
                                ' Must run before the average-cost step, which reads
                                ' Dranovik1.mUnitAfterDiscount.
                                Dranovik1.xCalcItem(xQuant, xUnit, xDesct, xDesct2, xDesct3, xDesct4, xIvaTp, xIva, xMoeda, xCambio)

                                ' Document type "C" negates the quantity used for the stock
                                ' change.
                                If Apollo.ApolloAPI.sx_GetString("A_DOC_TP") = "C" Then
                                    Dranovik1.mQuant = Apollo.ApolloAPI.sx_GetDouble("A_QUANT") * -1
                                Else
                                    Dranovik1.mQuant = Apollo.ApolloAPI.sx_GetDouble("A_QUANT")
                                End If

                                ' Types "0" and "1" add mQuant; other types subtract it, so a "C"
                                ' entry of another type with quantity 3 adds 3. The average
                                ' updates only for non-"C" entries of types 0 and 1, e.g. stock 10
                                ' at 20 plus 5 at net 26 gives (200 + 130) / 15 = 22.
                                If Apollo.ApolloAPI.sx_GetString("A_TYPE") = "0" Or Apollo.ApolloAPI.sx_GetString("A_TYPE") = "1" Then
                                    If Apollo.ApolloAPI.sx_GetString("A_DOC_TP") <> "C" Then
                                        'calculo c/ preco medio de custo
                                        'calculo 1
                                        xcPmc = mStock * mPmc
                                        xnPmc = Dranovik1.mUnitAfterDiscount * xQuant
                                        xxQuant = mStock + xQuant
                                        ' If combined stock is zero or negative, the previous
                                        ' average is kept rather than divided by it.
                                        If xxQuant > 0 Then
                                            mPmc = (xcPmc + xnPmc) / xxQuant
                                        End If
                                    End If

                                    mStock = mStock + Dranovik1.mQuant
                                Else
                                    mStock = mStock - Dranovik1.mQuant
                                End If
                            End If
                        End If

                        Apollo.ApolloAPI.sx_Skip(1)
                    End While

                    'TRANFERENCIAS
                    If sArm.CheckedIndex > 0 Then
                        Apollo.ApolloAPI.sx_Select(a_Trf)
                        Apollo.ApolloAPI.sx_Seek(xItem)

                        While Apollo.ApolloAPI.sx_GetString("A_PRODUCT") = xItem And Apollo.ApolloAPI.sx_Eof = 0
                            ' Uses the same date window as movements but has no stock-type filter.
                            If CDate(Dranovik4.xx_GetDateString("A_DATE")) > Dranovik1.mInicioStocks And CDate(Dranovik4.xx_GetDateString("A_DATE")) <= CDate(sDate.Text) Then

                                If Apollo.ApolloAPI.sx_GetString("A_FROM") = xLoc Or Apollo.ApolloAPI.sx_GetString("A_TO") = xLoc Then
                                    xLoc2 = True
                                Else
                                    xLoc2 = False
                                End If

                                If xLoc2 = True Then
                                    If Apollo.ApolloAPI.sx_GetString("A_TO") = xLoc Then
                                        mStock = mStock + Apollo.ApolloAPI.sx_GetDouble("A_QUANT")
                                    Else
                                        mStock = mStock - Apollo.ApolloAPI.sx_GetDouble("A_QUANT")
                                    End If
                                End If

                            End If

                            Apollo.ApolloAPI.sx_Skip(1)
                        End While
                    End If


                    ' Skips zero stock when sZeros is checked, and negative stock when sNegativos
                    ' is checked.
                    If Not ((sZeros.Checked = True And mStock = 0) Or (sNegativos.Checked = True And mStock < 0)) Then
                        ' Reselects the product area so P_VEN1E is read from the current product
                        ' record.
                        Apollo.ApolloAPI.sx_Select(a_Id)

                        If sCustoType.CheckedIndex = 0 Then
                            Dranovik1.mUnit = mPmc
                            ' A replayed average of zero falls back to the P_EPMC value read at
                            ' the start of this product.
                            If Dranovik1.mUnit = 0 Then Dranovik1.mUnit = xListValor
                        ElseIf sCustoType.CheckedIndex = 1 Then
                            Dranovik1.mUnit = Apollo.ApolloAPI.sx_GetDouble("P_VEN1E")
                        ElseIf sCustoType.CheckedIndex = 2 Then
                            Dranovik1.mUnit = 0
                        End If

                        Apollo.ApolloAPI.sx_Select(a_Inv)
                        Apollo.ApolloAPI.sx_AppendBlank()
                        Apollo.ApolloAPI.sx_Rlock(Apollo.ApolloAPI.sx_RecNo())
                        Apollo.ApolloAPI.sx_PutString("I_PRODUCT", xItem)
                        Apollo.ApolloAPI.sx_PutString("I_NAME", Dranovik1.mProdName)
                        Apollo.ApolloAPI.sx_PutDouble("I_STOCK", mStock)
                        Apollo.ApolloAPI.sx_PutDouble("I_QUANT", mStock)
                        Apollo.ApolloAPI.sx_PutDouble("I_UNIT", Dranovik1.mUnit)
                        Apollo.ApolloAPI.sx_PutString("I_MOEDA", "EUR")
                        Apollo.ApolloAPI.sx_PutString("I_LOC", xLoc)
                        Apollo.ApolloAPI.sx_PutDouble("I_DESCT", 0)
                        ' The record carries the chosen date, unlike the fast path, which writes
                        ' today.
                        Apollo.ApolloAPI.sx_PutDateString("I_DATE", sDate.Text)
                        Apollo.ApolloAPI.sx_PutString("I_TIME", Now.ToString("HH:mm:ss"))
                        Apollo.ApolloAPI.sx_PutString("I_OPER", Dranovik1.mOperID)
                    End If
                End If

                ' The movement and transfer loops leave another area selected, so products are
                ' reselected before advancing.
                Apollo.ApolloAPI.sx_Select(a_Id)
                Apollo.ApolloAPI.sx_Skip(1)
                If sFamily.EditText <> "" Then
                    If Mid(Apollo.ApolloAPI.sx_GetString("P_PRODUCT"), 1, xFamilyL) <> Trim(sFamily.EditText) Then
                        Apollo.ApolloAPI.sx_GoBottom()
                        Apollo.ApolloAPI.sx_Skip(1)
                    End If
                End If
            End While

            Apollo.ApolloAPI.sx_CloseAll()

        End If

        ' Both paths end here: all work areas are closed, and the form reports completion and
        ' disposes itself.
        Label3.Text = "Completo"
        Label3.Refresh()

        MsgBox("Gera Inventário concluído", vbInformation, xGen)
        Me.Dispose()

    End Sub

    Private Sub sArm_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sArm.ValueChanged

        ' Options 1 to 10 map to letters A to J; any other index leaves xLoc unchanged.
        If sArm.CheckedIndex = 0 Then
            xLoc = Space(1)
        ElseIf sArm.CheckedIndex = 1 Then
            xLoc = "A"
        ElseIf sArm.CheckedIndex = 2 Then
            xLoc = "B"
        ElseIf sArm.CheckedIndex = 3 Then
            xLoc = "C"
        ElseIf sArm.CheckedIndex = 4 Then
            xLoc = "D"
        ElseIf sArm.CheckedIndex = 5 Then
            xLoc = "E"
        ElseIf sArm.CheckedIndex = 6 Then
            xLoc = "F"
        ElseIf sArm.CheckedIndex = 7 Then
            xLoc = "G"
        ElseIf sArm.CheckedIndex = 8 Then
            xLoc = "H"
        ElseIf sArm.CheckedIndex = 9 Then
            xLoc = "I"
        ElseIf sArm.CheckedIndex = 10 Then
            xLoc = "J"
        End If

    End Sub
End Class
