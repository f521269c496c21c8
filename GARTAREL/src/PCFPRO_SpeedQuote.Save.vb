' Prices quote lines, keeps a temporary quote table and turns it into a permanent quote header.
' xCalcItemDoOrc prices the item being edited through xCalcItem and fills the total, discount and
' profit boxes. xShow_Orcam reads each line of the temporary table that xCriaTemp lays out, prices
' it the same way, and fills Grid5 and the quote total. miSave_Click checks that the grid has
' lines, asks for confirmation, presets validity and payment days and shows a panel. xAddOrcHeader
' takes the next quote number from the configuration table and appends the header record, closing
' its work areas between steps.
Imports Apollo.ApolloAPI
Imports System.IO

Partial Class PCFPRO_SpeedQuote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reference price that xCalcUltPrcDescontos compares with each of the prices U1 to U6.
    ''' </summary>
    Dim mUnitLiq As Double
    ''' <summary>
    ''' Quote number built in xAddOrcHeader and written to K_ORCAM.
    ''' </summary>
    Dim mOrcNum As String
    ''' <summary>
    ''' Client name from the client lookup in xAddOrcHeader, or blank if the client is not found.
    ''' </summary>
    Dim mOrcCliName As String

    Public Function xCalcUltPrcDescontos()

        Dim ttt As Object

        ' Discount of mUnitLiq below the price in the box. With a price of 10 and mUnitLiq 8 this
        ' gives 100 - 800/10 = "20%". A price of zero or less shows "0.0", with no percent sign,
        ' and this also avoids dividing by zero.
        ttt = IIf(xNum(U1.Text) > 0, Round(100 - xNum(mUnitLiq) * 100 / xNum(U1.Text), 2) & "%", "0.0")
        Dim ttt2 As Object = IIf(xNum(U2.Text) > 0, Round(100 - xNum(mUnitLiq) * 100 / xNum(U2.Text), 2) & "%", "0.0")
        Dim ttt3 As Object = IIf(xNum(U3.Text) > 0, Round(100 - xNum(mUnitLiq) * 100 / xNum(U3.Text), 2) & "%", "0.0")
        Dim ttt4 As Object = IIf(xNum(U4.Text) > 0, Round(100 - xNum(mUnitLiq) * 100 / xNum(U4.Text), 2) & "%", "0.0")
        Dim ttt5 As Object = IIf(xNum(U5.Text) > 0, Round(100 - xNum(mUnitLiq) * 100 / xNum(U5.Text), 2) & "%", "0.0")
        Dim ttt6 As Object = IIf(xNum(U6.Text) > 0, Round(100 - xNum(mUnitLiq) * 100 / xNum(U6.Text), 2) & "%", "0.0")

        ' Each result becomes the tooltip of its own price box.
        ToolTip1.SetToolTip(U1, "" & ttt)
        ToolTip1.SetToolTip(U2, "" & ttt2)
        ToolTip1.SetToolTip(U3, "" & ttt3)
        ToolTip1.SetToolTip(U4, "" & ttt4)
        ToolTip1.SetToolTip(U5, "" & ttt5)
        ToolTip1.SetToolTip(U6, "" & ttt6)

    End Function

    Private Sub btnCalcItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcItem.Click
        xCalcItemDoOrc()
    End Sub

    Public Function xCalcItemDoOrc()


        ' VAT is 23 after the mIva7Changed date and 21 up to and including it; xShow_Orcam uses
        ' the same rule.
        If Today > mIva7Changed Then
            mTaxaIva = 23
        Else
            mTaxaIva = 21
        End If

        xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, mTaxaIva, mMoeda, mCambio)
        ' After the xCalcItem call, mLiq is read as the discounted line total.
        sComDesc.Text = Format(mLiq, "###,##0.00")

        ' The gross total comes from the text boxes converted implicitly, so non-numeric input
        ' raises a conversion error here.
        sSemDesc.Text = Format(sQuant.Text * sUnit.Text, "###,##0.00")

        ' The discount is the difference of the two already formatted totals, so it works on
        ' values rounded to two decimals.
        sDesconto.Text = Format(sSemDesc.Text - sComDesc.Text, "###,##0.00")

        ' Profit is the discounted total minus cost times quantity.
        sLucro.Text = Format(sComDesc.Text - (sCusto.Text * sQuant.Text), "###,##0.00")
        ' When mDec is 5 the unit price keeps five decimals; otherwise it uses two.
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
        End If
        xCalcDescontos()

    End Function

    Public Function xCriaTemp()
        ' Both the table and its index are removed so the table is created empty each time.
        File.Delete(w_file1 + ".DBF")
        File.Delete(w_file1 + ".CDX")

        Dim w_num_of_fields As Integer

        ' Must equal the number of sx_CreateField calls below, which is 19.
        w_num_of_fields = 19

        sx_CreateNew(w_file1 + ".DBF", "Tmp", SDEFOX, w_num_of_fields)

        sx_CreateField("OPER", "C", 4, 0)
        sx_CreateField("ORC_DT", "D", 8, 0)
        sx_CreateField("ORC_HR", "C", 5, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("CLI_NM", "C", 40, 0)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("DESC1", "C", 40, 0)
        sx_CreateField("QUANT", "N", 12, 3)
        sx_CreateField("UNIT", "N", 12, 5)
        sx_CreateField("DESCT1", "N", 6, 2)
        sx_CreateField("DESCT2", "N", 6, 2)
        sx_CreateField("DESCT3", "N", 6, 2)
        sx_CreateField("DESCT4", "N", 6, 2)
        sx_CreateField("OBS", "C", 40, 0)
        sx_CreateField("OBS_EXT", "C", 40, 0)
        sx_CreateField("CUSTO", "N", 12, 5)
        sx_CreateField("PRAZO", "N", 5, 0)
        sx_CreateField("DEC", "C", 1, 0)
        sx_CreateField("RECNO", "N", 5, 0)
        ' The fields are only created when this runs, and the table is closed at once.
        sx_CreateExec()
        sx_Close()
    End Function

    Public Function xShow_Orcam()
        ' Keeping one row leaves only the header row and clears the lines from the last load.
        Grid5.Rows.Count = 1
        Grid5.AllowEditing = False
        Grid5.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid5.FocusRect = 0
        Grid5.ShowCursor = False

        Dim mExtDisc As Object
        Dim mDesct1, mDesct2, mDesct3, mDesct4 As Object
        Dim tm1 As Double = 0
        Dim w_liq As String
        Dim nRec As Integer

        ' The temporary table is opened exclusively for the read.
        mTmp = sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_GoTop()
        ' The client code comes from the first record, read before the loop starts.
        sOrcCliCode.Value = sx_GetString("CLIENTE")
        mOrcCliCode = sOrcCliCode.Value
        Do While sx_Eof() = 0
            mQuant = sx_GetDouble("QUANT")
            mUnit = sx_GetDouble("UNIT")

            mDesct1 = sx_GetDouble("DESCT1")
            mDesct2 = sx_GetDouble("DESCT2")
            mDesct3 = sx_GetDouble("DESCT3")
            mDesct4 = sx_GetDouble("DESCT4")
            mCusto = sx_GetDouble("CUSTO")
            ' Each line is priced in EUR at exchange rate 1, whatever is stored in the record.
            mMoeda = "EUR"

            If Today > mIva7Changed Then
                mTaxaIva = 23
            Else
                mTaxaIva = 21
            End If
            mCambio = 1
            xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)

            ' Nonzero discounts are joined with "+". With DESCT1 = 0 and DESCT2 = 5, the text is
            ' "+5.0", and the leading "+" is then removed to give "5.0".
            mExtDisc = ""
            If mDesct1 <> 0 Then
                mExtDisc = Trim(Format(mDesct1, "#0.0"))
            End If
            If mDesct2 <> 0 Then
                mExtDisc = mExtDisc & "+" & Trim(Format(mDesct2, "#0.0"))
            End If
            If mDesct3 <> 0 Then
                mExtDisc = mExtDisc & "+" & Trim(Format(mDesct3, "#0.0"))
            End If
            If mDesct4 <> 0 Then
                mExtDisc = mExtDisc & "+" & Trim(Format(mDesct4, "#0.0"))
            End If
            If Mid(mExtDisc, 1, 1) = "+" Then mExtDisc = Mid(mExtDisc, 2)

            ' The leading tab leaves column 0 empty, so the product lands in column 1, the cell
            ' that miSave_Click checks.
            w_liq = vbTab

            w_liq = w_liq + sx_GetString("PRODUTO") + vbTab
            w_liq = w_liq + sx_GetString("DESC1") + vbTab

            w_liq = w_liq & Format(mQuant, "###,##0") & vbTab
            If mDec = 5 Then
                w_liq = w_liq & Format(mUnitAfterDiscount, "###,##0.00000") & vbTab
                w_liq = w_liq & Format(mLiq, "###,##0.00") & vbTab
                w_liq = w_liq & mExtDisc & vbTab
                ' The last figure is the margin per unit, the discounted unit price minus the
                ' cost.
                w_liq = w_liq & Format(mUnitAfterDiscount - mCusto, "###,##0.00000") & vbTab
            Else
                w_liq = w_liq & Format(mUnitAfterDiscount, "###,##0.00") & vbTab
                w_liq = w_liq & Format(mLiq, "###,##0.00") & vbTab
                w_liq = w_liq & mExtDisc & vbTab
                w_liq = w_liq & Format(mUnitAfterDiscount - mCusto, "###,##0.00") & vbTab
            End If
            ' The record number goes in the last column.
            w_liq = w_liq & sx_RecNo()

            Grid5.AddItem(w_liq)

            tm1 = tm1 + mLiq
            sx_Skip(1)
            nRec = nRec + 1
        Loop

        sx_CloseAll()
        ' The total is the sum of mLiq over all lines.
        sTotal.Text = tm1
        w_liq = ""
        Grid5.Refresh()
    End Function

    Private Sub miSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSave.Click

        ' A save needs at least one data row with a product in column 1.
        If Grid5.Rows.Count < 2 OrElse Grid5.GetData(1, 1) = Nothing Then
            MsgBox("Orçamento vazio. Não pode Salvar.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If MsgBox("Adiciona este Orçamento temporário ao ficheiro de Orçamentos definitivos?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        btnReturn.Enabled = False
        btnSave.Enabled = False

        ' A contributor number of 500000000 gets 1 day of validity; any other gets 15.
        If Trim(mContrib) = "500000000" Then
            sValid.Text = 1
        Else
            sValid.Text = 15
        End If
        '* 15 dias de validade do orçamento
        sPrazo.Text = 30
        ' The panel is shown while the Return and Save buttons stay disabled.
        NicePanel7.Show()

    End Sub

    Public Function xAddOrcHeader()

        Dim w_num As String

        Dim XCLI_C_NAME As Object
        Dim XCLI_C_CONTACT As Object
        Dim XCLI_C_SIN As Object
        Dim XCLI_C_ADDR_1 As Object
        Dim XCLI_C_ADDR_2 As Object
        Dim XCLI_C_CITY As Object
        Dim XCLI_C_POSTAL As Object
        Dim XCLI_C_PTL_NM As Object
        Dim XCLI_C_COUNTRY As Object
        Dim XCLI_C_PHONE1 As Object
        Dim XCLI_C_PHONE2 As Object
        Dim XCLI_C_PHONE3 As Object

        ' The client record is found by seeking mOrcCliCode on the NORVALIA1 tag.
        XUSE(fNORVALIA, "SHARE")

        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mOrcCliCode)
        ' If the client is not found, only a message is shown. The header is still written, with
        ' the name blank and the address fields left unset.
        If sx_Eof() = 0 Then
            mOrcCliName = sx_GetString("C_NAME")
            XCLI_C_CONTACT = sx_GetString("C_CONTACT")
            XCLI_C_SIN = sx_GetString("C_SIN")
            XCLI_C_ADDR_1 = sx_GetString("C_ADDR_1")
            XCLI_C_ADDR_2 = sx_GetString("C_ADDR_2")
            XCLI_C_CITY = sx_GetString("C_CITY")
            XCLI_C_POSTAL = sx_GetString("C_POSTAL")
            XCLI_C_PTL_NM = sx_GetString("C_PTL_NM")
            XCLI_C_COUNTRY = sx_GetString("C_COUNTRY")
            XCLI_C_PHONE1 = sx_GetString("C_PHONE1")
            XCLI_C_PHONE2 = sx_GetString("C_PHONE2")
            XCLI_C_PHONE3 = sx_GetString("C_PHONE3")
            mVend = sx_GetString("C_VEND")
        Else
            MsgBox("Não encontra Cliente " & mOrcCliCode, MsgBoxStyle.Critical)
            mOrcCliName = ""

        End If
        sx_CloseAll()

        XUSE(fPCFORC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFORC1"))
        XUSE(fPCFCNF, "RW")

        sx_GoTop()
        Dim g As Object
        ' The loop runs exactly once.
        For g = 1 To 1
            Dim xNum_O1, xNum_O2, xNum_O3 As Object
            ' The record is locked before the counter is read, and the new number is written back
            ' and committed, so the counter is stored before the quote itself is written.
            sx_Rlock(sx_RecNo())
            xNum_O1 = sx_GetString("R_QUOTNUM")
            ' Characters 4 to 8 hold the counter. With "XYZ00041", the counter is 41, and
            ' Mid(100042, 2, 5) gives "00042", so the new number is "XYZ00042". A counter of 99999
            ' gives 200000 and wraps to "00000".
            xNum_O2 = CInt(Mid(xNum_O1, 4, 5))
            xNum_O3 = Mid(xNum_O1, 1, 3) & Mid(100001 + xNum_O2, 2, 5)
            sx_PutString("R_QUOTNUM", xNum_O3)
            sx_Commit()
            mOrcNum = CStr(xNum_O3)
        Next g
        sx_CloseAll()

        'Escreve na pcforc
        XUSE(fPCFORC, "RW")
        ' A blank record is appended and locked before its fields are filled.
        sx_AppendBlank()
        sx_Rlock(sx_RecNo())
        sx_PutString("K_CLIENT", mOrcCliCode)
        sx_PutString("K_NAME", mOrcCliName)
        sx_PutString("K_ORCAM", mOrcNum)
        ' The quote date, request date and status date are all set to today.
        sx_PutDateString("K_ORC_DT", Today)
        sx_PutDateString("K_PEDE_DT", Today)
        sx_PutString("K_STATUS", "B")
        sx_PutDateString("K_STAT_DT", Today)
        sx_PutString("K_CONTACT", sContact.Text)
        sx_PutDouble("K_DAYS_PP", sPrazo.Text)
        sx_PutString("K_REF", sRef.Text)
        sx_PutString("K_COMM_1", sObs1.Text)
        sx_PutDouble("K_VALID", sValid.Text)
        sx_PutString("K_VEND", mVend)
        sx_PutString("K_OPER", mOper)
        ' The header is fixed to EUR, exchange rate 1 and rounding 2, matching how xShow_Orcam
        ' prices the lines.
        sx_PutDouble("K_CAMBIO", 1)
        sx_PutString("K_MOEDA", "EUR")
        sx_PutString("K_TAXA", "C")
        sx_PutDouble("K_ROUND", 2)
        sx_PutString("K_ADDR_1", XCLI_C_ADDR_1)
        sx_PutString("K_ADDR_2", XCLI_C_ADDR_2)
        sx_PutString("K_CITY", XCLI_C_CITY)
        sx_PutString("K_POSTAL", XCLI_C_POSTAL)
        sx_PutString("K_PTL_NM", XCLI_C_PTL_NM)
        sx_PutString("K_COUNTRY", XCLI_C_COUNTRY)
        sx_PutString("K_PHONE", XCLI_C_PHONE1)
        sx_PutString("K_FAX", XCLI_C_PHONE2)
        ' The third phone field of the client is stored, in lower case, as the email.
        sx_PutString("K_EMAIL", LCase(XCLI_C_PHONE3))
        sx_PutString("K_SIN", XCLI_C_SIN)
        ' The new record number is kept in mOrcRec before the table is committed and closed.
        mOrcRec = sx_RecNo()

        sx_Commit()
        sx_CloseAll()

    End Function

End Class
