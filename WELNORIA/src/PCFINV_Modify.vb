' Shows one record of the fPCFINV inventory table in a form, lets the user step to neighbouring
' records and, in "Modify" mode, write edited values back. Each handler that touches the table
' opens it itself, moves to the record number held in mPointer1, and closes it before returning.
' xLoadItem is the one path that fills the controls and the footer total. The navigation handlers
' update mPointer1 first and then call it.
Imports Apollo.ApolloAPI

Public Class PCFINV_Modify

    Private Sub PCFINV_Modify_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xLoadItem()

        ' Any mode other than "Modify" disables the inputs and hides Save, leaving a view-only
        ' form.
        If mFunction = "Modify" Then
            xUnprotect()
        Else
            xProtect()
            btnSave.Visible = False
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' CDbl throws on empty or non-numeric text before the table is opened, so a bad entry
        ' leaves the record unchanged.
        Dim vStock As Double = CDbl(sStock.Text)
        Dim vQuant As Double = CDbl(sQuant.Text)
        Dim vUnit As Double = CDbl(sUnit.Text)
        Dim vDesct As Double = CDbl(sDesct.Text)

        ' The table is opened read-write, positioned on the current record and locked before any
        ' field is put.
        XUSE(fPCFINV, "RW")
        sx_Go(mPointer1)
        sx_Rlock(sx_RecNo())

        ' Product code and name are not written back. Currency is stamped as "EUR" and the time as
        ' the current clock time on every save.
        sx_PutDouble("I_STOCK", vStock)
        sx_PutDouble("I_QUANT", vQuant)
        sx_PutDouble("I_UNIT", vUnit)
        sx_PutString("I_MOEDA", "EUR")
        sx_PutDouble("I_DESCT", vDesct)
        sx_PutDateString("I_DATE", sDate.Text)
        sx_PutString("I_TIME", Now.ToString("HH:mm:ss"))
        sx_PutString("I_COMMENTS", sObs.Text)
        sx_PutString("I_LOC", sLocal.Text)
        sx_PutString("I_OPER", mOperID)
        sx_Close()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        XUSE(fPCFINV, "SHARE")

        ' mSeq picks the index order the step follows. A value outside 1–4 sets no order, so the
        ' skip follows the order the table was opened with.
        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFINV1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFINV2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFINV3"))
            Case 4
                sx_SetOrder(sx_TagArea("PCFINV4"))
        End Select


        sx_Go(mPointer1)
        ' On beginning-of-file mPointer1 is kept, so the form stays on the same record.
        sx_Skip(-1)

        If sx_Bof() = True Then
            sx_Close()
            MsgBox("Início do ficheiro", MsgBoxStyle.Information)
        Else
            mPointer1 = sx_RecNo()
            sx_Close()
            xLoadItem()
        End If

    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        XUSE(fPCFINV, "SHARE")

        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFINV1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFINV2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFINV3"))
            Case 4
                sx_SetOrder(sx_TagArea("PCFINV4"))
        End Select


        sx_Go(mPointer1)
        ' On end-of-file mPointer1 is kept, so the form stays on the same record.
        sx_Skip(1)

        If sx_Eof() = True Then
            sx_Close()
            MsgBox("Fim do ficheiro", MsgBoxStyle.Information)
        Else
            mPointer1 = sx_RecNo()
            sx_Close()
            xLoadItem()
        End If

    End Sub

    Function xLoadItem()
        ' Quantity is shown as a whole number, and unit price with mDec places.
        sQuant.NumberOfDecimalDigits = 0
        sUnit.NumberOfDecimalDigits = mDec

        XUSE(fPCFINV, "SHARE")
        sx_Go(mPointer1)

        'Load Widgets
        Dim mProdID = sx_GetString("I_PRODUCT")
        mProdName = sx_GetString("I_NAME")
        Dim mStock = sx_GetDouble("I_STOCK")
        mQuant = sx_GetDouble("I_QUANT")
        mUnit = sx_GetDouble("I_UNIT")
        Dim mDesct = sx_GetDouble("I_DESCT")
        Dim mDate = xx_GetDateString("I_DATE")
        Dim mObs = sx_GetString("I_COMMENTS")
        Dim mLocal = sx_GetString("I_LOC")

        'Save Widgets
        sProd.Text = mProdID
        sProdName.Text = mProdName
        sStock.Text = mStock
        sQuant.Text = mQuant
        sUnit.Text = mUnit
        sDesct.Text = mDesct
        sDate.Text = mDate
        sObs.Text = mObs
        sLocal.Text = mLocal
        sx_Close()

        'Calculated Fields
        Dim mliq1 = sUnit._Text
        Dim mliq2 = sQuant._Text
        ' The discount is a fraction. For example, quantity 3, unit 10.00 and discount 0.1 give 3
        ' × 10 × 0.9 = 27.00.
        Dim mDiscFactor = (1 - mDesct)

        mLiq = (mQuant * mUnit) * (mDiscFactor)

        ' Only mDec = 5 gives five decimals in the footer. Any other value shows two.
        If mDec = 5 Then
            NicePanel1.FooterText = Format(mLiq, "###,##0.00000")
        Else
            NicePanel1.FooterText = Format(mLiq, "###,##0.00")
        End If

    End Function

    Function xProtect()
        sProd.Enabled = False
        sProdName.Enabled = False
        sStock.Enabled = False
        sQuant.Enabled = False
        sUnit.Enabled = False
        sDesct.Enabled = False
        sDate.Enabled = False
        sObs.Enabled = False
        sLocal.Enabled = False
    End Function

    ''' <summary>
    ''' Product code and name are not re-enabled here, unlike in xProtect.
    ''' </summary>
    Function xUnprotect()
        sStock.Enabled = True
        sQuant.Enabled = True
        sUnit.Enabled = True
        sDesct.Enabled = True
        sDate.Enabled = True
        sObs.Enabled = True
        sLocal.Enabled = True
    End Function

End Class
