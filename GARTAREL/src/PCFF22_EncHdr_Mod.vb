' Lets the user view and edit the header of one supplier order, the fPCFENC record that mPointer1
' points to. On load it fills the method and class pickers from their own tables and reads the
' supplier code and order number from that record. It then calls xCalcEncFor, followed by
' xLoadData, which shows the supplier details, header fields, item lines and totals. btnSave
' writes the header fields back to the same record while holding a record lock. Each table is
' opened with XUSE, read or written with the sx_ calls that follow, and closed before the next one
' is opened.
Imports System.Windows
Imports System.Windows.Forms
Imports Apollo.ApolloAPI
Imports Dranovik4
Imports Dranovik6
Imports Dranovik1
Imports PcSetups
Partial Public Class PCFF22_EncHdr_Mod
    Inherits System.Windows.Forms.Form

    Private Sub PCFF22_EncHdr_Mod_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' These four columns match the keys that xLoadData writes into each row. Grid2 is bound to
        ' this table there.
        dataTable2.Columns.Add("Produto")
        dataTable2.Columns.Add("Nome")
        dataTable2.Columns.Add("Quant")
        dataTable2.Columns.Add("Valor")

        xSetTooltips()

        ' The method picker gets one row per fPCFMET record, with the code in column 0 and the
        ' name in column 1. Rows are added one at a time and filled by index, so sCount must start
        ' at 0 and match the row just added.
        XUSE(fPCFMET, "SHARE")
        sMethod.AllHeaderCaptions = "Cod;Método"
        sMethod.MaxVisible = sx_RecCount()
        sx_GoTop()
        Dim sCount As Object = 0
        Do While sx_Eof() = 0
            sMethod.AddRow()
            sMethod.ItemText(sCount, 0) = sx_GetString("C_CODE")
            sMethod.ItemText(sCount, 1) = sx_GetString("C_NAME")
            sCount = sCount + 1
            sx_Skip(1)
        Loop
        sx_Close()

        ' The class picker from fPCFCLA is filled the same way. sCount is reset so that indexing
        ' starts again at row 0.
        XUSE(fPCFCLA, "SHARE")
        sClass.AllHeaderCaptions = "Cod;Classe"
        sClass.MaxVisible = sx_RecCount()
        sx_GoTop()
        sCount = 0
        Do While sx_Eof() = 0
            sClass.AddRow()
            sClass.ItemText(sCount, 0) = sx_GetString("D_CODE")
            sClass.ItemText(sCount, 1) = sx_GetString("D_NAME")
            sCount = sCount + 1
            sx_Skip(1)
        Loop
        sx_Close()

        ' The exchange-rate box ignores regional settings, uses mDecSym as its decimal symbol and
        ' keeps five decimals, for example 1.08345.
        sCambio.NumberDetectRegionalOptions = False
        sCambio.NumberDigitGroupingSymbol = "~"
        sCambio.NumberDecimalSymbol = mDecSym
        sCambio.NumberDigitGroupingSymbol = mDecSep
        sCambio.NumberOfDecimalDigits = 5

        ' Only the supplier code and order number are taken here. xCalcEncFor runs before
        ' xLoadData, so any module totals it sets are the ones xLoadData displays.
        XUSE(fPCFENC, "SHARE")
        sx_Go(mPointer1)
        mForCode = sx_GetString("E_SUPPLIER")
        Dim xName = sx_GetString("E_NAME")
        mNumber = Trim(sx_GetString("E_NUMBER"))
        sx_Close()
        xCalcEncFor(mNumber)
        xLoadData()

        NicePanel5.Visible = False
        rbFormat1.Checked = True

        UltraTabPageControl1.Focus()
        sContact.Focus()

    End Sub

    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        ' Closes the form without writing anything back.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the whole form from storage. It reads mForCode, mNumber and mPointer1, so Load must
    ''' set them before the first call.
    ''' </summary>
    Public Function xLoadData()

        XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Seek(mForCode)
        ' sx_Found returns -1 on a hit. When no supplier matches, the supplier boxes keep their
        ' previous text.
        If sx_Found() = -1 Then
            sName.Text = sx_GetString("F_NAME")
            sSin.Text = sx_GetString("F_SIN")
            sAddr1.Text = sx_GetString("F_ADDR_1")
            sAddr2.Text = sx_GetString("F_ADDR_2")
            sCity.Text = sx_GetString("F_CITY")
            sPostal.Text = sx_GetString("F_POSTAL")
            sPtlNm.Text = sx_GetString("F_PTL_NM")
            sCountry.Text = sx_GetString("F_COUNTRY")
            sPhone.Text = sx_GetString("F_PHONE1")
            sFax.Text = sx_GetString("F_PHONE2")
            sEmail.Text = sx_GetString("F_PHONE3").ToLower()
            sMovel.Text = sx_GetString("F_PHONE4")
            sForObs.Text = sx_GetString("F_WARN")
            Dim xRegion = Trim(sx_GetString("F_REGION"))
            Dim cCountry = Trim(sx_GetString("F_COUNTRY"))
        End If
        sx_Close()

        XUSE(fPCFENC, "SHARE")
        sx_Go(mPointer1)
        sNumber.Text = sx_GetString("E_NUMBER")
        sCompany.Text = sx_GetString("E_NAME")
        sContact.Text = sx_GetString("E_CONTACT")
        sDate.Text = xx_GetDateString("E_DATE")
        sMethod.EditText = sx_GetString("E_METHOD")
        sClass.EditText = sx_GetString("E_CLASS")
        sPrazoPag.Text = sx_GetDouble("E_DAYS_PP")
        sPrazoEnt.Text = sx_GetDouble("E_PRAZO")
        sPrevista.Text = xx_GetDateString("E_PREVISTA")
        sRef.Text = sx_GetDouble("E_REF")
        sMoeda.Text = sx_GetString("E_MOEDA")
        Dim xx_Cambio = sx_GetDouble("E_CAMBIO")
        sCambio.Text = xx_Cambio
        sRound.Text = sx_GetDouble("E_ROUND")
        sObs1.Text = sx_GetString("E_OBS_1")
        sObs2.Text = sx_GetString("E_OBS_2")
        sObs3.Text = sx_GetString("E_OBS_3")
        sEntregaAddr1.Text = sx_GetString("E_LOCAL1")
        sEntregaAddr2.Text = sx_GetString("E_LOCAL2")
        sEntregaAddr3.Text = sx_GetString("E_LOCAL3")
        sEntregaAddr4.Text = sx_GetString("E_LOCAL4")
        sTransp.Text = sx_GetString("E_TRANSP")
        sSeguro.Text = sx_GetString("E_SEGURO")
        sEmbala.Text = sx_GetString("E_EMBALA")
        ' This replaces the supplier e-mail set above, so the box ends up showing the order's own
        ' address.
        sEmail.Text = sx_GetString("E_EMAIL")

        sx_Close()

        '--------------------

        dataTable2.Clear()

        XUSE(fPCFEIT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEIT5"))
        sx_SetDeleted(-1)
        sx_Seek(mNumber)
        ' The seek lands on the first item with this number in PCFEIT5 order. The loop stops at
        ' the first record with another number or at end of table.
        While sx_Eof() = 0 And Trim(sx_GetString("I_NUMBER")) = mNumber

            Dim row As DataRow = dataTable2.NewRow()
            mQuant = sx_GetDouble("I_QUANT")
            mUnit = sx_GetDouble("I_UNIT")
            ' Line value is quantity times unit price, so 3 × 12.5 gives 37.50. Under the ###
            ' pattern a quantity of 0 shows as blank and a fractional quantity is shown rounded.
            Dim xVal As Object = mQuant * mUnit

            row("Produto") = sx_GetString("I_PRODUCT")
            row("Nome") = sx_GetString("I_DESC_1")
            row("Quant") = Format(sx_GetDouble("I_QUANT"), "###,###,###")
            row("Valor") = Format(xVal, "###,###,##0.00")

            dataTable2.Rows.Add(row)

            sx_Skip(1)
        End While

        sx_Close()

        Grid2.DataSource = dataTable2

        NicePanel1.HeaderText = "Encomenda nº  " & mNumber
        NicePanel2.HeaderText = "Fornecedor " & Trim(mForCode)

        ' These totals are only read here, never computed.
        sTotLiq.Text = Format(mTotLiq, "###,###,##0.00")
        sIva.Text = Format(mTotIva, "###,###,##0.00")
        sTotComIva.Text = Format(mTotComIva, "###,###,##0.00")

        xProtect()

    End Function

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        ' A blank payment term, rate or rounding counts as 0. Other text that is not a number
        ' throws here, before the orders table is opened or any field is written.
        Dim mDaysPP As Double = If(Trim(sPrazoPag.Text) = "", 0.0, CDbl(sPrazoPag.Text))
        Dim mCambio, mRound As Double
        ' Rate and rounding are parsed only for non-EUR orders, because EUR orders get fixed
        ' values below.
        If sMoeda.Text <> "EUR" Then
            mCambio = If(Trim(sCambio.Text) = "", 0.0, CDbl(sCambio.Text))
            mRound = If(Trim(sRound.Text) = "", 0.0, CDbl(sRound.Text))
        End If

        XUSE(fPCFENC, "RW")

        sx_Go(mPointer1)
        ' The record is locked before any field is written and is unlocked only after the commit.
        sx_Rlock(sx_RecNo)

        ' Supplier code and order number are written back unchanged from the values read at load.
        sx_PutString("E_SUPPLIER", mForCode)
        sx_PutString("E_NUMBER", mNumber)
        sx_PutString("E_NAME", sCompany.Text)
        sx_PutString("E_CONTACT", sContact.Text)
        sx_PutDateString("E_DATE", sDate.Text)
        sx_PutString("E_METHOD", sMethod.EditText)
        sx_PutString("E_CLASS", sClass.EditText)
        sx_PutDouble("E_DAYS_PP", mDaysPP)
        ' Val reads only a leading number and gives 0 for other text, so unlike the CDbl parses
        ' above it never throws.
        sx_PutDouble("E_PRAZO", Val(sPrazoEnt.Text))
        sx_PutDateString("E_PREVISTA", sPrevista.Text)
        sx_PutString("E_REF", sRef.Text)
        sx_PutString("E_MOEDA", sMoeda.Text)

        ' EUR orders always get rate 1 and rounding 2, whatever the boxes hold.
        If sMoeda.Text = "EUR" Then
            sx_PutDouble("E_CAMBIO", 1.0)
            sx_PutDouble("E_ROUND", 2.0)
        Else
            sx_PutDouble("E_CAMBIO", mCambio)
            sx_PutDouble("E_ROUND", mRound)
        End If

        sx_PutString("E_OBS_1", sObs1.Text)
        sx_PutString("E_OBS_2", sObs2.Text)
        sx_PutString("E_OBS_3", sObs3.Text)
        sx_PutString("E_LOCAL1", sEntregaAddr1.Text)
        sx_PutString("E_LOCAL2", sEntregaAddr2.Text)
        sx_PutString("E_LOCAL3", sEntregaAddr3.Text)
        sx_PutString("E_LOCAL4", sEntregaAddr4.Text)
        sx_PutString("E_TRANSP", sTransp.Text)
        sx_PutString("E_SEGURO", sSeguro.Text)
        sx_PutString("E_EMBALA", sEmbala.Text)
        sx_PutString("E_EMAIL", (sEmail.Text).ToLower())

        mEncRec = sx_RecNo()

        sx_Commit()
        sx_Unlock(sx_RecNo())

        ' mPointer1 keeps the number of the record just written, so a later xLoadData rereads that
        ' same record.
        mPointer1 = sx_RecNo()

        sx_Close()

        xProtect()

    End Sub

    Private Sub PCFF22_EncHdr_Mod_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form without saving. Tab sends Home, and any other key goes to
        ' xSetKey.
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        ElseIf e.KeyCode = Keys.Tab Then
            SendKeys.Send("{HOME}")
        Else
            xSetKey(e.KeyCode)
        End If
    End Sub

End Class
