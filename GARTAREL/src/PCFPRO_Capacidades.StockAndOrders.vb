' Recomputes three sets of per-size quantities for the product held in mProduct: bobbin stock
' balances, outstanding supplier orders and outstanding client orders. Each routine follows the
' same pattern. It zeroes its form-level accumulators, opens its table in shared mode and sets an
' index tag. It then seeks to the product and walks the consecutive records whose key still
' matches, adding each record's balance to a bucket chosen by a size code. Finally it closes the
' table and writes the formatted totals to labels. The three routines share mProduct and the class
' fields mQuant and mUnit, and none reads another's results, so they can run in any order.
Imports Apollo.ApolloAPI

Partial Public Class PCFPRO_Capacidades
    Inherits System.Windows.Forms.Form

    ' -------------------------------------------------------------------------
    ' xCalcStockBobines: Refaz Totais de Stocks de Bobines
    ' -------------------------------------------------------------------------
    Public Function xCalcStockBobines()
        Dim mCort, mQuantIni, mCorte As Object, iTamBob As String, mSaldo As Object

        ' Accumulators are reset first so that a repeated call, or a call after mProduct changes,
        ' does not add onto the previous product's figures.
        Me.mStock_B16 = 0
        Me.mStock_B14 = 0
        Me.mStock_B13 = 0
        Me.mStock_B12 = 0
        Me.mStock_B10 = 0
        Me.mStock_B08 = 0
        Me.mStock_B06 = 0
        Me.mStock_PEC = 0
        Me.mStock_999 = 0

        xUSE(fPCFBOB, "SHARE")
        ' The PCFBOB3 tag must order records by product, because the scan below stops at the first
        ' record of another product.
        sx_SetOrder(sx_TagArea("PCFBOB3"))

        ' ************* VARRIDO DE ARTIGO: ARTIGO = MPRODUCT ****************
        sx_Seek(mProduct)
        ' The scan covers only the contiguous run of records with B_PRODUCT equal to mProduct,
        ' starting where the seek lands, and stops at end of file or at the first different
        ' product.
        While sx_GetString("B_PRODUCT") = mProduct And Not sx_Eof()

            ' Bobbins whose B_BOBINE contains an asterisk are skipped entirely and count toward no
            ' bucket or total.
            If Not InStr(sx_GetString("B_BOBINE"), "*") > 0 Then
                mCort = sx_GetString("B_BOBINE")
                mQuantIni = sx_GetDouble("B_QTY_INI")
                mCorte = sx_GetDouble("B_CORTES")
                ' The balance is initial quantity minus quantity cut; for example B_QTY_INI 500
                ' and B_CORTES 120 adds 380 to the chosen bucket.
                mSaldo = mQuantIni - mCorte

                ' A bobbin code of exactly "PEÇAS" after trimming is left out of every bucket,
                ' while codes starting with "PL" still count as pieces below.
                If Trim(CType(mCort, String)) <> "PEÇAS" Then
                    ' mCort : Calculo de Tamanho *****************
                    iTamBob = Mid(CType(mCort, String), 1, 2)
                    ' The bucket comes from the first two characters of B_BOBINE. For example
                    ' "14A" gives "14" and goes to mStock_B14, and "PL3" goes to mStock_PEC.
                    ' "20X", or a one-character code that yields only one character, falls to
                    ' mStock_999.
                    Select Case iTamBob
                        Case "16"
                            Me.mStock_B16 = Me.mStock_B16 + mSaldo
                        Case "14"
                            Me.mStock_B14 = Me.mStock_B14 + mSaldo
                        Case "13"
                            Me.mStock_B13 = Me.mStock_B13 + mSaldo
                        Case "12"
                            Me.mStock_B12 = Me.mStock_B12 + mSaldo
                        Case "10"
                            Me.mStock_B10 = Me.mStock_B10 + mSaldo
                        Case "08"
                            Me.mStock_B08 = Me.mStock_B08 + mSaldo
                        Case "06"
                            Me.mStock_B06 = Me.mStock_B06 + mSaldo
                        Case "PL"
                            Me.mStock_PEC = Me.mStock_PEC + mSaldo
                        Case Else
                            Me.mStock_999 = Me.mStock_999 + mSaldo
                    End Select
                End If
            End If
            ' Advance to the next record, which the loop condition then checks against the
            ' product.
            sx_Skip(1)
        End While
        ' Only the current table is closed here, whereas the order routines below close all open
        ' tables.
        sx_Close()

        '  Traz dados Encomendados de Stock  *****************************************************************
        sStk1.Text = Format(CType(Me.mStock_B16, Double), "#,###,###")  ' B16
        sStk2.Text = Format(CType(Me.mStock_B14, Double), "#,###,###")  ' B14
        sStk3.Text = Format(CType(Me.mStock_B13, Double), "#,###,###")  ' B13
        sStk4.Text = Format(CType(Me.mStock_B12, Double), "#,###,###")  ' B12
        sStk5.Text = Format(CType(Me.mStock_B10, Double), "#,###,###")  ' B10
        sStk6.Text = Format(CType(Me.mStock_B08, Double), "#,###,###")  ' B08
        sStk7.Text = Format(CType(Me.mStock_B06, Double), "#,###,###")  ' B06
        sStk8.Text = Format(CType(Me.mStock_PEC, Double), "#,###,###")  ' PEC
        sStk9.Text = Format(CType(Me.mStock_999, Double), "#,###,###")  ' Outros

        '  Total Stock  Real  ************************************************************************************
        Me.mStockTot = CType(Me.mStock_B16, Double) + CType(Me.mStock_B14, Double) + _
        CType(Me.mStock_B13, Double) + CType(Me.mStock_B12, Double) + CType(Me.mStock_B10, Double) + _
        CType(Me.mStock_B08, Double) + CType(Me.mStock_B06, Double) + CType(Me.mStock_PEC, Double) + CType(Me.mStock_999, Double)

        ' mStockTot adds all nine buckets, including pieces and the catch-all, and the same value
        ' is shown in two labels.
        sStockSum.Text = Format(CType(Me.mStockTot, Double), "#,###,###")
        sStkTot.Text = Format(CType(Me.mStockTot, Double), "#,###,###")

    End Function

    '-------------------------------------------------------------------
    ' xLoadEncFor: Carrega Encomendas de Fornecedor
    '-------------------------------------------------------------------
    Public Function xLoadEncFor()
        '---- Inicia Valores '
        Me.mEncFor_B16 = 0
        Me.mEncFor_B14 = 0
        Me.mEncFor_B13 = 0
        Me.mEncFor_B12 = 0
        Me.mEncFor_B10 = 0
        Me.mEncFor_B08 = 0
        Me.mEncFor_B06 = 0
        Me.mEncFor_PEC = 0
        Me.mEncFor_999 = 0
        ' The packing totals are reset together with the size buckets because the loop adds to
        ' both.
        Me.mTotEncFor = 0
        Me.mTotEncForBob = 0
        Me.mTotEncForPec = 0

        ' Opens the supplier order lines table.
        xUSE(fPCFEIT, "SHARE")
        ' Under PCFEIT8 the records must be ordered by status followed by product, matching the
        ' key built for the seek.
        sx_SetOrder(sx_TagArea("PCFEIT8"))
        sx_SetDeleted(-1)

        ' --- Calcula Total Encomendados Fornecedores Por Tamanho ******************
        sx_Seek("A" & mProduct)

        ' The key is "A" followed by the product, so only lines with status "A" for this product
        ' are read; the first record with another status or product ends the scan.
        While sx_Eof = False And sx_GetString("I_STATUS") = "A" And _
                sx_GetString("I_PRODUCT") = mProduct

            Dim iEmbala, vQuantGrel, iTamanho As Object
            Dim mQuantEncNEnt, mQuantEnc As Object

            iEmbala = sx_GetString("I_EMBALA")
            iTamanho = sx_GetString("I_SIZE")
            ' mQuant and mUnit are class fields, not locals, so each record overwrites them and
            ' xLoadEncCli reuses the same fields.
            mQuant = sx_GetDouble("I_QUANT")
            mQuantEncNEnt = sx_GetDouble("I_ENTREGUE")
            ' The outstanding quantity is ordered minus delivered; 1000 ordered with 400 delivered
            ' adds 600.
            mQuantEnc = mQuant - mQuantEncNEnt
            mUnit = sx_GetDouble("I_UNIT")
            vQuantGrel = CType(mQuant, Double) * CType(mUnit, Double)

            ' Packing totals depend only on the trimmed I_EMBALA: "BOB" adds to the bobbin total
            ' and "PEC" to both the pieces total and the PEC bucket. Any other packing adds to
            ' neither total.
            Select Case Trim(CType(iEmbala, String))
                Case "BOB"
                    Me.mTotEncForBob = Me.mTotEncForBob + mQuantEnc
                Case "PEC"
                    Me.mTotEncForPec = Me.mTotEncForPec + mQuantEnc
                    Me.mEncFor_PEC = Me.mEncFor_PEC + mQuantEnc
            End Select

            ' Size buckets are filled only for non-blank packing other than PEC. A BOB line sized
            ' "B14" goes to mEncFor_B14, and an "XYZ" line sized "B20" goes to mEncFor_999. A PEC
            ' line is counted once, in the PEC bucket above, and a blank-packing line counts
            ' nowhere.
            If Not (Trim(CType(iEmbala, String)) = "" Or Trim(CType(iEmbala, String)) = "PEC") Then
                Select Case iTamanho
                    Case "B16"
                        Me.mEncFor_B16 = Me.mEncFor_B16 + mQuantEnc
                    Case "B14"
                        Me.mEncFor_B14 = Me.mEncFor_B14 + mQuantEnc
                    Case "B13"
                        Me.mEncFor_B13 = Me.mEncFor_B13 + mQuantEnc
                    Case "B12"
                        Me.mEncFor_B12 = Me.mEncFor_B12 + mQuantEnc
                    Case "B10"
                        Me.mEncFor_B10 = Me.mEncFor_B10 + mQuantEnc
                    Case "B08"
                        Me.mEncFor_B08 = Me.mEncFor_B08 + mQuantEnc
                    Case "B06"
                        Me.mEncFor_B06 = Me.mEncFor_B06 + mQuantEnc
                    ' A non-PEC line whose size is "PEC" lands in no bucket.
                    Case "PEC"
                        ' nfn 
                    Case Else
                        Me.mEncFor_999 = Me.mEncFor_999 + mQuantEnc
                End Select
            End If

            sx_Skip(1)
        End While

        ' Closes every open table, not only the one opened above.
        sx_CloseAll()


        ' *****  Traz dados Encomendados **************************
        sEnc1.Text = Format(CType(Me.mEncFor_B16, Double), "#,###,###")  ' B16
        sEnc2.Text = Format(CType(Me.mEncFor_B14, Double), "#,###,###")  ' B14
        sEnc3.Text = Format(CType(Me.mEncFor_B13, Double), "#,###,###")  ' B13
        sEnc4.Text = Format(CType(Me.mEncFor_B12, Double), "#,###,###")  ' B12
        sEnc5.Text = Format(CType(Me.mEncFor_B10, Double), "#,###,###")  ' B10
        sEnc6.Text = Format(CType(Me.mEncFor_B08, Double), "#,###,###")  ' B08
        sEnc7.Text = Format(CType(Me.mEncFor_B06, Double), "#,###,###")  ' B06
        sEnc8.Text = Format(CType(Me.mEncFor_PEC, Double), "#,###,###")  ' PEC
        sEnc9.Text = Format(CType(Me.mEncFor_999, Double), "#,###,###")  ' Outros

        '  Total ENCOM.  Stocks  *************************************************************************************
        Me.mTotEncFor = CType(Me.mEncFor_B16, Double) + CType(Me.mEncFor_B14, Double) + _
        CType(Me.mEncFor_B13, Double) + CType(Me.mEncFor_B12, Double) + CType(Me.mEncFor_B10, Double) + _
        CType(Me.mEncFor_B08, Double) + CType(Me.mEncFor_B06, Double) + CType(Me.mEncFor_PEC, Double) + CType(Me.mEncFor_999, Double)

        ' mTotEncFor sums the nine size buckets, so it can differ from the pieces plus bobbin
        ' totals; for example an "XYZ" line counts in a size bucket but in neither packing total.
        sForSum.Text = Format(CType(Me.mTotEncFor, Double), "#,###,###")
        sForPec.Text = Format(CType(Me.mTotEncForPec, Double), "#,###,###")
        sForBob.Text = Format(CType(Me.mTotEncForBob, Double), "#,###,###")

    End Function

    '------------------------------------------------------------------------------------------
    '   xLoadEncCli: Carrega Encomendas de Clientes
    '------------------------------------------------------------------------------------------
    Public Function xLoadEncCli()
        ' Inicia Valores '
        Me.mTotEncCliBob = 0
        ' All client accumulators are zeroed, since each is only ever added to inside the loop.
        Me.mTotEncCliPec = 0

        Me.mEncCli_B16 = 0
        Me.mEncCli_B14 = 0
        Me.mEncCli_B13 = 0
        Me.mEncCli_B12 = 0
        Me.mEncCli_B10 = 0
        Me.mEncCli_B08 = 0
        Me.mEncCli_B06 = 0
        Me.mEncCli_999 = 0
        Me.mTotEncCli = 0
        Me.mEncCli_PEC = 0

        xUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL8"))
        sx_SetDeleted(-1)

        ' Same status "A" plus product key as the supplier routine, against the client order lines
        ' under the PCFICL8 tag.
        sx_Seek("A" & mProduct)

        While sx_Eof = False And sx_GetString("I_STATUS") = "A" And _
                    sx_GetString("I_PRODUCT") = mProduct          ' VARRIDO DE ENCOMENDADO

            Dim iEmbala As Object, iCorte As String
            Dim mValUni As Object, mQuantEnc As Object
            Dim mQuantEnt As Object

            iEmbala = sx_GetString("I_EMBALA")
            ' The client routine picks the size bucket from I_CORTE, not from I_SIZE as the
            ' supplier routine does.
            iCorte = sx_GetString("I_CORTE")
            mQuant = sx_GetDouble("I_QUANT")
            mQuantEnt = sx_GetDouble("I_ENTREGUE")
            ' The outstanding quantity is ordered minus delivered, as for supplier lines.
            mQuantEnc = mQuant - mQuantEnt
            mUnit = sx_GetDouble("I_UNIT")
            mValUni = CType(mQuant, Double) * CType(mUnit, Double)

            ' The cut code alone decides the bucket when it matches a known size or "PEC". An
            ' unmatched code, blank included, goes to mEncCli_999 when the packing is exactly
            ' "BOB" and otherwise counts as pieces. For example, cut "B20" with packing "BOB" adds
            ' to mEncCli_999, and cut "" with packing "PEC" adds to mEncCli_PEC.
            Select Case CObj(iCorte)
                Case "B16"
                    Me.mEncCli_B16 = Me.mEncCli_B16 + mQuantEnc
                Case "B14"
                    Me.mEncCli_B14 = Me.mEncCli_B14 + mQuantEnc
                Case "B13"
                    Me.mEncCli_B13 = Me.mEncCli_B13 + mQuantEnc
                Case "B12"
                    Me.mEncCli_B12 = Me.mEncCli_B12 + mQuantEnc
                Case "B10"
                    Me.mEncCli_B10 = Me.mEncCli_B10 + mQuantEnc
                Case "B08"
                    Me.mEncCli_B08 = Me.mEncCli_B08 + mQuantEnc
                Case "B06"
                    Me.mEncCli_B06 = Me.mEncCli_B06 + mQuantEnc
                Case "PEC"
                    Me.mEncCli_PEC = Me.mEncCli_PEC + mQuantEnc
                Case Else
                    If iEmbala = "BOB" Then
                        Me.mEncCli_999 = Me.mEncCli_999 + mQuantEnc
                    Else
                        Me.mEncCli_PEC = Me.mEncCli_PEC + mQuantEnc
                    End If
            End Select

            sx_Skip(1)
        End While
        sx_CloseAll()

        ' Unlike the supplier routine, the client totals are derived from the buckets: bobbins are
        ' the seven sized buckets plus the catch-all, and pieces are the PEC bucket alone.
        Me.mTotEncCliBob = CType(Me.mEncCli_B16, Double) + CType(Me.mEncCli_B14, Double) + CType(Me.mEncCli_B13, Double) + _
                    CType(Me.mEncCli_B12, Double) + CType(Me.mEncCli_B10, Double) + CType(Me.mEncCli_B08, Double) + _
                    CType(Me.mEncCli_B06, Double) + CType(Me.mEncCli_999, Double)

        Me.mTotEncCliPec = CType(Me.mEncCli_PEC, Double)
        Me.mTotEncCli = CType(Me.mTotEncCliBob, Double) + CType(Me.mTotEncCliPec, Double)

        ' *****  Traz dados Encomendados **************************
        sCli1.Text = Format(CType(Me.mEncCli_B16, Double), "#,###,###")  ' B16
        sCli2.Text = Format(CType(Me.mEncCli_B14, Double), "#,###,###")  ' B14
        sCli3.Text = Format(CType(Me.mEncCli_B13, Double), "#,###,###")  ' B13
        sCli4.Text = Format(CType(Me.mEncCli_B12, Double), "#,###,###")  ' B12
        sCli5.Text = Format(CType(Me.mEncCli_B10, Double), "#,###,###")  ' B10
        sCli6.Text = Format(CType(Me.mEncCli_B08, Double), "#,###,###")  ' B08
        sCli7.Text = Format(CType(Me.mEncCli_B06, Double), "#,###,###")  ' B06
        ' The PEC label shows mTotEncCliPec, which holds the same value as mEncCli_PEC.
        sCli8.Text = Format(CType(Me.mTotEncCliPec, Double), "#,###,###")  ' PEC
        sCli9.Text = Format(CType(Me.mEncCli_999, Double), "#,###,###")  ' Outros

        '  Total ENCOM.  Stocks  *************************************************************************************
        sCliSum.Text = Format(CType(Me.mTotEncCli, Double), "#,###,###")
        ' The grand total equals the bobbin total plus the pieces total, so these three labels
        ' always agree with one another.
        sCliPec.Text = Format(CType(Me.mTotEncCliPec, Double), "#,###,###")
        sCliBob.Text = Format(CType(Me.mTotEncCliBob, Double), "#,###,###")
    End Function
End Class
