' A data-entry form that opens a new supplier order. Loading reserves the next order number from
' the configuration table, fills the payment-method and class grids, and fills the form from the
' supplier record named by Dranovik1.mForCode. Saving appends an order header and hands over to
' item entry through the Dranovik1 values. Cancelling steps the reserved number back.
Imports Apollo.ApolloAPI

Public Class PCFF21_EncHdr_Add

    Private Sub PCFF21_EncHdr_Add_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim mLast As String
        Dim mTopOrd As Integer
        Dim mNext As String
        Dim ok As Boolean
        Dim I As Integer

        Call xSetTooltips()

        ok = True
        ' The loop body clears ok on its first pass, so it runs once. The counter is committed at
        ' once, so the number stays reserved even if the form is never saved.
        While ok
            XUSE(Dranovik1.fPCFCNF, "RW")
            sx_GoTop()
            sx_Rlock(sx_RecNo())
            mLast = sx_GetString("R_ORDENUM")
            ' R_ORDENUM holds a 3-character prefix and a 5-digit counter. For example, "ABC00041"
            ' gives 41, then 100001+41 = 100042, and characters 2 to 6 give "ABC00042". At 99999
            ' the sum is 200000, so the counter becomes 00000.
            mTopOrd = CType(Mid(mLast, 4, 5), Integer)
            mNext = Mid(mLast, 1, 3) & Mid(100001 + mTopOrd, 2, 5)
            sx_PutString("R_ORDENUM", mNext)
            sx_Commit()
            sx_Close()
            ok = False
            Dranovik1.mNumber = mNext
        End While

        sNumber.Text = Dranovik1.mNumber
        NicePanel1.HeaderText = "Nova Encomenda  " & Dranovik1.mNumber
        NicePanel2.HeaderText = "Fornecedor " & Trim(Dranovik1.mForCode)

        '************************************************************************
        '*   Methods Dranovik
        '************************************************************************
        XUSE(Dranovik1.fPCFMET, "SHARE")
        sMethod.AllHeaderCaptions = "Cod;Método"
        sMethod.MaxVisible = sx_RecCount()
        sx_GoTop()
        I = 0
        While sx_Eof() = 0
            sMethod.AddRow()
            sMethod.set_ItemText(I, 0, sx_GetString("C_CODE"))
            sMethod.set_ItemText(I, 1, sx_GetString("C_NAME"))
            I += 1
            sx_Skip(1)
        End While
        sx_Close()

        '************************************************************************
        '*   Classes Dranovik
        '************************************************************************

        XUSE(Dranovik1.fPCFCLA, "SHARE")
        sClass.AllHeaderCaptions = "Cod;Classe"
        ' This is filled the same way as the method grid, from the class table's D_CODE and
        ' D_NAME.
        sClass.MaxVisible = sx_RecCount()
        sx_GoTop()
        I = 0
        While sx_Eof() = 0
            sClass.AddRow()
            sClass.set_ItemText(I, 0, sx_GetString("D_CODE"))
            sClass.set_ItemText(I, 1, sx_GetString("D_NAME"))
            I += 1
            sx_Skip(1)
        End While
        sx_Close()

        ' With regional detection off, the exchange-rate box uses the separators from Dranovik1
        ' and keeps 5 decimals.
        sCambio.NumberDetectRegionalOptions = False
        sCambio.NumberDigitGroupingSymbol = "~"
        sCambio.NumberDecimalSymbol = Dranovik1.mDecSym
        sCambio.NumberDigitGroupingSymbol = Dranovik1.mDecSep
        sCambio.NumberOfDecimalDigits = 5

        Call xLoadData()

        UltraTabPageControl1.Focus()
        sContact.Focus()

    End Sub
    Function xLoadData()

        XUSE(Dranovik1.fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Seek(Dranovik1.mForCode)

        ' The result is compared with -1, the Visual Basic value of True. If the supplier is not
        ' found, the supplier fields and the order defaults are all left untouched.
        If sx_Found() = -1 Then

            Dranovik1.mPointerP2 = sx_RecNo()
            ' mForCode is replaced with the stored supplier code. The save handler writes this
            ' code into E_SUPPLIER.
            Dranovik1.mForCode = sx_GetString("F_SUPPLIER")

            Dim Name = sx_GetString("F_NAME")
            sCompany.Text = Name
            sContact.Text = sx_GetString("F_CONTACT")
            sPrazoPag.Text = sx_GetDouble("F_DAYS_PP")
            sMethod.EditText = sx_GetString("F_METHOD")

            sName.Text = Name
            sSin.Text = sx_GetString("F_SIN")

            sAddr1.Text = sx_GetString("F_ADDR_1")
            sAddr2.Text = sx_GetString("F_ADDR_2")
            sCity.Text = sx_GetString("F_CITY")
            sPostal.Text = sx_GetString("F_POSTAL")
            sPtlNm.Text = sx_GetString("F_PTL_NM")
            sCountry.Text = sx_GetString("F_COUNTRY")
            sPhone.Text = sx_GetString("F_PHONE1")
            sFax.Text = sx_GetString("F_PHONE2")
            ' The F_PHONE3 field is used as the e-mail address and is shown in lowercase.
            sEmail.Text = sx_GetString("F_PHONE3").ToLower
            sMovel.Text = sx_GetString("F_PHONE4")
            sForObs.Text = sx_GetString("F_WARN")

            Dim mReg = Trim(sx_GetString("F_REGION"))
            Dim mCou = Trim(sx_GetString("F_COUNTRY"))

            ' The defaults are today's date, a delivery term of 7 days, an expected date 7 days
            ' later, a blank 40-character reference and rounding 2.
            sDate.Text = Today
            sPrazoEnt.Text = 7
            sPrevista.Text = DateAdd(DateInterval.Day, 7, Today)
            sRef.Text = Space(40)
            sRound.Text = 2

            ' The currency is chosen by exact, case-sensitive matches on the trimmed country.
            ' Angola uses the rate held in Dranovik1.mEscEcu. Any other EU-region country gets
            ' EUR. Any other country keeps the currency and rate already on the form.
            If mCou = "PORTUGAL" Then
                sMoeda.Text = "EUR"
                sCambio.Text = 1.0
            Else
                If mCou = "USA" Or mCou = "U.S.A." Or InStr(mCou, "UNITED STATES") > 0 Then
                    sMoeda.Text = "USD"
                    sCambio.Text = 1.5
                Else
                    If mCou = "UK" Or mCou = "UNITED KINGDOM" Or mCou = "REINO UNIDO" Or mCou = "INGLATERRA" Then
                        sMoeda.Text = "LIB"
                        sCambio.Text = 0.8
                    Else
                        If InStr(mCou, "ANGOLA") > 0 Then
                            sMoeda.Text = "KZ"
                            sCambio.Text = Dranovik1.mEscEcu
                        Else
                            If mReg = "UE" Then
                                sMoeda.Text = "EUR"
                                sCambio.Text = 1.0
                            End If
                        End If
                    End If
                End If
            End If

        End If

        sx_Close()

        XUSE(Dranovik1.fPCFCNF, "SHARE")
        ' The delivery-address lines come from the configuration table. The read happens right
        ' after it is opened, with no positioning call first.
        sEntregaAddr1.Text = sx_GetString("R_SIGLA")
        sEntregaAddr2.Text = sx_GetString("R_ADDR_1")
        sEntregaAddr3.Text = sx_GetString("R_ADDR_2")
        sEntregaAddr4.Text = sx_GetString("R_ADDR_3")

        sx_Close()

    End Function
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        ' CType throws on non-numeric text, so these are converted before the orders table is
        ' opened.
        Dim mDaysPP = CType(sPrazoPag.Text, Double)
        Dim mCambio, mRound As Double
        ' For EUR the form's rate and rounding are not read, because fixed values are written
        ' further down.
        If sMoeda.Text <> "EUR" Then
            mCambio = CType(sCambio.Text, Double)
            mRound = CType(sRound.Text, Double)
        End If

        XUSE(Dranovik1.fPCFENC, "RW")
        ' The new record is appended and locked before any field is written. It is unlocked only
        ' after the commit.
        Call sx_AppendBlank()

        sx_Rlock(sx_RecNo)
        sx_PutString("E_SUPPLIER", Dranovik1.mForCode)
        sx_PutString("E_NUMBER", Dranovik1.mNumber)
        sx_PutString("E_NAME", sCompany.Text)
        sx_PutString("E_CONTACT", sContact.Text)
        sx_PutDateString("E_DATE", sDate.Text)
        sx_PutString("E_METHOD", sMethod.EditText)
        sx_PutString("E_CLASS", sClass.EditText)
        ' E_DAYS_PP was converted above, while Val on the next line gives 0.
        sx_PutDouble("E_DAYS_PP", mDaysPP)
        sx_PutDouble("E_PRAZO", Val(sPrazoEnt.Text))
        sx_PutDateString("E_PREVISTA", sPrevista.Text)

        sx_PutString("E_REF", sRef.Text)
        sx_PutString("E_MOEDA", sMoeda.Text)

        If sMoeda.Text = "EUR" Then
            ' EUR orders always store a rate of 1 and rounding of 2, whatever the form shows.
            sx_PutDouble("E_CAMBIO", CType(1.0, Double))
            sx_PutDouble("E_ROUND", CType(2.0, Double))
        Else
            sx_PutDouble("E_CAMBIO", mCambio)
            sx_PutDouble("E_ROUND", mRound)
        End If

        sx_PutString("E_LOCAL1", sEntregaAddr1.Text)
        sx_PutString("E_LOCAL2", sEntregaAddr2.Text)
        sx_PutString("E_LOCAL3", sEntregaAddr3.Text)
        sx_PutString("E_LOCAL4", sEntregaAddr4.Text)

        sx_PutString("E_TRANSP", sTransp.Text)
        sx_PutString("E_SEGURO", sSeguro.Text)
        sx_PutString("E_EMBALA", sEmbala.Text)

        sx_PutString("E_OBS_1", sObs1.Text)
        sx_PutString("E_OBS_2", sObs2.Text)
        sx_PutString("E_OBS_3", sObs3.Text)

        ' A new order starts with zero VAT and totals and with status "A". Item entry works on
        ' this record.
        sx_PutDouble("E_IVA", CType(0, Double))
        sx_PutDouble("E_TOTENC", CType(0, Double))
        sx_PutDouble("E_TOTREC", CType(0, Double))
        sx_PutString("E_OPER", Dranovik1.mOper)
        sx_PutString("E_STATUS", "A")
        sx_PutString("E_EMAIL", sEmail.Text.ToLower)

        ' mEncRec and mPointer1 both receive this record's number, for the item form that opens
        ' next.
        Dranovik1.mEncRec = sx_RecNo()

        sx_Commit()
        sx_Unlock(sx_RecNo)
        Dranovik1.mPointer1 = sx_RecNo()
        sx_Close()

        Call xLog("ADICIONADO", "ENC FORN", Dranovik1.mNumber, Dranovik1.mForCode, "", "", "")

        ' The form is disposed before item entry opens, so only the Dranovik1 values set above
        ' carry over.
        Hide()

        Dim pcfl23 = New PCFF23_ListItems
        pcfl23.ShowDialog()

    End Sub

    ''' <summary>
    ''' This steps the stored counter back by one, only while it still holds this form's number. For example, 00042
    ''' becomes 100041, which becomes "00041".
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

        '************************************************************************
        '*   Order Number Update
        '************************************************************************
mOrdNum:
        ' The configuration record is locked for reading and writing, so the check and the
        ' step-back happen under one lock.
        XUSE(Dranovik1.fPCFCNF, "RW")
        sx_GoTop()
        sx_Rlock(sx_RecNo())
        Dim mLast = sx_GetString("R_ORDENUM")
        If Trim(mLast) = Trim(Dranovik1.mNumber) Then
            Dim mTopOrd = CType(Mid(mLast, 4, 5), Integer)
            ' Here 100001 + mTopOrd - 2 equals mTopOrd - 1 + 100000. The leading 1 keeps the zero
            ' padding.
            Dim mNext = Mid(mLast, 1, 3) + Mid(100001 + mTopOrd - 2, 2, 5)
            sx_PutString("R_ORDENUM", mNext)
            sx_Commit()
        End If
        sx_Close()
        Dispose()

    End Sub

    Private Sub PCFF21_EncHdr_Add_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        Select Case e.KeyCode
            Case Keys.Escape
                ' Escape disposes the form without the counter step-back that btnCancel performs,
                ' so the reserved number stays used.
                Dispose()
                Exit Select
            Case Keys.Tab
                ' Tab sends a Home key, which moves the caret to the start of the field just
                ' entered. Every other key goes to xSetKey.
                SendKeys.Send("{HOME}")
                Exit Select
            Case Else
                xSetKey(e.KeyCode)
        End Select

    End Sub
    Function xSetTooltips()

        Dim Empresa = "O nome do Fornecedor"
        Dim mDate = "Data da Encomenda"
        Dim mPrev = "Data prevista de entrega para a totalidade da encomenda." & vbCrLf &
            "A cada item da encomenda poderá ser atribuida uma data de" & vbCrLf &
            "entrega, diferente desta data."
        Dim Ref = "A n/referência"
        Dim Moeda = "EUR, USD, etc."
        Dim mCambio = "Para moedas diferentes de EUR entrar aqui o câmbio em relação ao EUR"
        Dim mPrazoPg = "Prazo de Pagamento"
        Dim mPaymt = "Modo de Pagamento (Cheque, Letra, etc.)"

        ToolTip1.SetToolTip(sCompany, Empresa)
        ' The contact box gets an empty tooltip.
        Dim mContact = ""
        ToolTip1.SetToolTip(sContact, mContact)
        ToolTip1.SetToolTip(sDate, mDate)
        ToolTip1.SetToolTip(sPrevista, mPrev)
        ToolTip1.SetToolTip(sRef, Ref)
        ToolTip1.SetToolTip(sMoeda, Moeda)
        ToolTip1.SetToolTip(sCambio, mCambio)
        ToolTip1.SetToolTip(sPrazoPag, mPrazoPg)
        ToolTip1.SetToolTip(sMethod, mPaymt)

    End Function

    Private Sub sPrazoEnt_Change(sender As Object, e As EventArgs) Handles sPrazoEnt.Change
        Dim mDate = sDate.Text
        ' The recalculation is skipped when the order date is blank or still shows the input-mask
        ' placeholder, because converting it to Date would fail.
        If Not (Mid(mDate, 1, 1) = " " Or mDate = "__/__/____" Or Len(Trim(mDate)) = 0) Then
            ' Val turns non-numeric text into 0, so the expected date then equals the order date.
            ' For example, a term of 7 gives the order date plus 7 days.
            Dim mDays = Val(sPrazoEnt.Text)
            Dim nDate = CType(sDate.Text, Date)
            sPrevista.Text = DateAdd(DateInterval.Day, mDays, nDate)
            sPrevista.Refresh()
        End If
    End Sub

End Class
