' Turns a supplier's delivery note (Guia) into an invoice (Fatura). On load, the form fills the
' class picker. It then reads the supplier's payment days and the note's header record at
' mPointer1, shows the totals and lists the note's lines. Shared module values such as mForCode,
' mNumber and mMoeda carry data between these steps and the event handlers. Confirming checks the
' new number, rewrites the note's movement lines and header as an invoice, then posts it; editing
' the term recomputes the due date.
Imports CrystalDecisions.CrystalReports.Engine
Imports Apollo.ApolloAPI
Public Class PCF240_Converte_Guia_em_Fatura

    ''' <summary>
    ''' Display table behind Grid1; its columns are added once in Load, and xLoadItens clears and
    ''' refills its rows.
    ''' </summary>
    Dim xTable As New DataTable("Itens")

    Private Sub PCF240_Converte_Guia_em_Fatura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        xTable.Columns.Add("Linha")
        xTable.Columns.Add("Produto")
        xTable.Columns.Add("Nome")
        xTable.Columns.Add("Quant")
        xTable.Columns.Add("Unit")
        xTable.Columns.Add("Valor")

        xUse(fPCFXPP, "SHARE")
        ' Only rows of group C feed the class picker.
        Call sx_SetFilter("C_GRUPO = 'C'")
        Call sx_GoTop()

        sClass.AllHeaderCaptions = "Cod;Classe"
        Dim myRecs = sx_RecCount()
        sClass.MaxVisible = myRecs
        Call sx_GoTop()
        Dim myPos = 0
        While (sx_Eof() = 0)
            sClass.AddRow()
            sClass.set_ItemText(myPos, 0, sx_GetString("C_CLASSE"))
            sClass.set_ItemText(myPos, 1, sx_GetString("C_DESCR"))
            myPos += 1
            Call sx_Skip(1)
        End While
        Call sx_Close()

        xUse(fPCFFOR, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Seek(mForCode)
        Dim mPrazo As Double
        ' If the supplier is not found, mPrazo stays 0, so the term shown is zero days.
        If (sx_Found() = True) Then
            sForCode.Text = mForCode
            sForName.Text = sx_GetString("F_NAME")
            mPrazo = sx_GetDouble("F_DAYS_PP")
        End If
        Call sx_Close()

        xUse(fPCFENT, "SHARE")
        Call sx_Go(mPointer1)
        mNumber = sx_GetString("F_NUMBER")
        Dim mData As Date = xx_GetDateString("F_INV_DT")
        Dim mClass = sx_GetString("F_CLASS")
        mMoeda = sx_GetString("F_MOEDA")
        mCambio = sx_GetDouble("F_CAMBIO")
        ' F_TOTLIQ is taken to include VAT: net is F_TOTLIQ minus F_IVA, so mTotal equals F_TOTLIQ
        ' again. Euros divide the total by the rate, e.g. 1234.50 at 1.10 gives 1122.27.
        mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
        Dim mIva = sx_GetDouble("F_IVA")
        Dim mTotal = mTotLiq + mIva
        Dim mEuros = Round(mTotal / mCambio, 2)
        Call sx_Close()

        Call xCalcDocForn(mNumber)
        sForCode.Text = mForCode
        sForName.Text = mForName
        sGuia.Text = mNumber
        sDateInv.Text = mData
        Dim mDateVenc = DateAdd(DateInterval.Day, mPrazo, CDate(sDateInv.Text))
        sDateVenc.Text = mData
        sPrazo.Text = mPrazo
        GroupBox6.Text = "Valor em " & mMoeda

        sTotLiq.Text = Format(mTotLiq, "#,###,##0.00")
        sIva.Text = Format(mIva, "#,###,##0.00")
        sTotal.Text = Format(mTotal, "#,###,##0.00")
        sEuros.Text = Format(mEuros, "#,###,##0.00")

        Call xLoadItens()

        sNew.Focus()

    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes the form without writing anything.
        Dispose()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Three checks must pass before anything is written: the number is not blank, differs from
        ' the guide number, and is not already used by this supplier.
        If (Trim(sNew.Text) = "") Then
            MsgBox("Número de Fatura tem de ser introduzido.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If (Trim(sNew.Text) = mNumber) Then
            MsgBox("Número de Fatura igual ao número da Guia de Remessa!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        xUse(fPCFENT, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFENT1"))
        Call sx_Seek(mForCode & sNew.Text)
        ' A seek that does not leave the table at end of file is treated as finding that
        ' supplier-and-number key.
        If (sx_Eof() = 0) Then
            Call sx_Close()
            MsgBox("Número de Fatura já existe para esse fornecedor.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Call sx_Close()

        mMov = xUse(fPCFMOV, "RW")
        Call sx_SetOrder(sx_TagArea("PCFMOV1"))
        ' The key selects movement lines of type 1 for this supplier and guide number with doc
        ' type G. After each line is rewritten, the same key is sought again instead of skipping,
        ' so the loop reaches the next line still carrying the guide values and ends when none
        ' remain.
        Call sx_Seek("1" & mForCode & mNumber & "G")
        While (sx_Eof() = 0)
            Call sx_PutString("A_NUMBER", sNew.Text)
            Call sx_PutString("A_DOC_TP", "F")
            Call sx_PutDateString("A_DATE", sDateInv.Text)
            Call sx_PutString("A_CLASS", sClass.EditText)
            Call sx_Seek("1" & mForCode & mNumber & "G")
        End While
        Call sx_Commit()
        Call sx_Close()


        xUse(fPCFENT, "RW")
        Call sx_SetOrder(sx_TagArea("PCFENT1"))
        Call sx_Seek(mForCode & mNumber)
        If (sx_Eof() = 0) Then
            ' The header record is locked before its fields change; A_GUIA keeps the old guide
            ' number alongside the new invoice number.
            Call sx_Rlock(sx_RecNo())
            Call sx_PutString("F_TYPE", "F")
            Call sx_PutString("F_NUMBER", sNew.Text)
            Call sx_PutDateString("F_INV_DT", sDateInv.Text)
            Call sx_PutString("A_GUIA", sGuia.Text)
            Call sx_PutDateString("F_SCHED_DT", sDateVenc.Text)
            Call sx_PutString("F_CLASS", sClass.EditText)
            Call sx_Commit()
        End If
        Call sx_Close()

        ' The shared document type and date are set to the invoice values before posting; the call
        ' passes mNumber, which still holds the guide number.
        mDocTp = "F"
        mInvDt = sDateInv.Text
        Call xLançaFaturaFornecedor(mForCode, mNumber)


    End Sub
    Public Function xLoadItens()

        xTable.Clear()

        xUse(fPCFMOV, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFMOV1"))
        Call sx_SetDeleted(-1)
        Call sx_Seek("1" & mForCode & mNumber)
        ' The seek matches by prefix, so the loop re-checks type, supplier and number and stops at
        ' the first line outside this guide.
        While (sx_GetString("A_TYPE") = "1" And sx_GetString("A_CLIENT") = mForCode And sx_GetString("A_NUMBER") = mNumber And sx_Eof() = 0)
            Dim xLine As DataRow = xTable.NewRow

            mQuant = sx_GetDouble("A_QUANT")
            mUnit = sx_GetDouble("A_UNIT")
            ' Value is quantity times unit price. The Unit column divides the value back by
            ' quantity, e.g. 4 at 2.50 gives 10.00 and 2.50; a zero quantity shows 0.00 instead of
            ' dividing. Each line overwrites the shared mQuant and mUnit.
            Dim mValue = mQuant * mUnit

            xLine.Item("Linha") = sx_GetString("A_LINHA")
            xLine.Item("Produto") = sx_GetString("A_PRODUCT")
            xLine.Item("Nome") = sx_GetString("A_DESC_1")
            xLine.Item("Quant") = Format(sx_GetDouble("A_QUANT"), "###,###,###")
            If (sx_GetDouble("A_QUANT") <> 0) Then
                xLine.Item("Unit") = Format(mValue / sx_GetDouble("A_QUANT"), "###,##0.00")
            Else
                xLine.Item("Unit") = Format(0, "###,##0.00")
            End If
            xLine.Item("Valor") = Format(mValue, "###,###,##0.00")

            xTable.Rows.Add(xLine)

            Call sx_Skip(1)
        End While
        Call sx_Close()

        Grid1.DataSource = xTable

    End Function
    Private Sub sPrazo_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sPrazo.Change
        ' Non-numeric text leaves the due date unchanged. CInt rounds a fractional term to whole
        ' days, and the due date becomes the invoice date plus that many days.
        If Not IsNumeric(sPrazo.Text) Then Exit Sub
        Dim mDays = CInt(sPrazo.Text)
        Dim mDate = DateAdd(DateInterval.Day, mDays, CDate(sDateInv.Text))
        sDateVenc.Text = mDate
        sDateVenc.Refresh()
    End Sub
End Class
