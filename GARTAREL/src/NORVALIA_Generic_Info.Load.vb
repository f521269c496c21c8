' Shows one client's general information: name, address and contact details, credit limits,
' balances, invoice ageing, and a grid of the client's activities. The form load, btnNext and
' btnPrev all run the same sequence. First xLoadClientData runs for the record held in mPointerP2,
' then the calculation routines, with xCalcTotais last. Then xShowData copies the shared z- and
' x-prefixed values into the controls. The other buttons dispose this form before opening another
' form modally.
Imports Apollo.ApolloAPI
Partial Public Class NORVALIA_Generic_Info
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maximises the form on small screens, applies the captions for mLang, and sets the grid up as
    ''' read-only with whole-row selection and single-column sorting. It then runs the load-and-show
    ''' sequence for the record in mPointerP2.
    ''' </summary>
    Private Sub NORVALIA_Generic_Info_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If mSmallScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        End If

        Me.set_prompts(mLang)

        ' Leaves only the first row, so no data rows remain from a previous fill.
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.ExtendLastCol = True
        Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.SingleColumn
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Both
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False
        Grid1.ExtendLastCol = True
        Call xLoadClientData(mPointerP2)
        Call xCalcLetras()
        Call xReceivables()
        Call xInvoiced()
        Call xComprasUltAno()
        Call xGuiasPendentes()
        Call xPendingOrders()
        Call xCalcTotais()

        Call xShowData()

    End Sub

    ''' <summary>
    ''' Copies the values left by the load and calculation routines into the controls and then
    ''' refills the activity grid. It returns no explicit value.
    ''' </summary>
    Function xShowData()

        NicePanel2.HeaderText = Trim(zCliCode) & " - " & Trim(zCliName)

        sCliName.Text = zCliName
        sContact.Text = zContact
        sAddr.Text = zAddr
        sVAT.Text = zVAT
        sPhone.Text = zPhone
        sFax.Text = zFax
        sEmail.Text = zEmail
        sWeb.Text = ""
        '      -------------------
        '      Finance/Management
        '      -------------------
        lStatus.Text = xStatus
        sAverage.Text = xAverage
        sNotes.Text = ""
        sRemarks.Text = zRemarks
        sClass.Text = zClass
        sRegion.Text = zRegion
        sVend.Text = zVend
        sType.Text = zType

        sPurchases.Text = xFactLastYear

        ' The breakdown label appears only when the extra amount is nonzero. The box always shows
        ' the sum, so zPlafond 1000 and zPlafInt 500 display as 1500 with group separators and two
        ' decimals.
        If zPlafInt <> 0 Then
            lblPlafond1.Text = "(" + xPlafond + "+" + xPlafInt + ")"
        Else
            lblPlafond1.Text = ""
        End If
        sPlafond.Text = Format(zPlafond + zPlafInt, "##,###,##0.00")

        sCurrent.Text = xTotNaoVencido
        sCurrent2.Text = xTotNaoVencido2
        sLate.Text = xTotAtrazado
        sLate2.Text = xTotAtrazado2

        sShipped.Text = xTotGuias
        sLetras.Text = xLetras1
        sCredit.Text = xDisponivel
        sPredatados.Text = xPreDatTotal


        ' Follows the same rule as the first limit, applied to the second pair of limit values.
        If zPlafInt2 <> 0 Then
            lblPlafond2.Text = "(" + xPlafond2 + "+" + xPlafInt2 + ")"
        Else
            lblPlafond2.Text = ""
        End If
        sPlafond2.Text = Format(zPlafond2 + zPlafInt2, "##,###,##0.00")

        sCurrent2.Text = xTotNaoVencido2
        sLetras2.Text = xLetras2
        sCredit2.Text = xDisponivel2
        sPredatados2.Text = ""
        sOrders.Text = xTotEncPendentes

        sInv2.Text = xFactCorr
        sInv3.Text = xFact3060
        sInv4.Text = xFact6090
        sInv5.Text = xFactOver
        sInvT.Text = xFactTotal

        sPD2.Text = xPreDatCorr
        sPD3.Text = xPreDat3060
        sPD4.Text = xPreDat6090
        sPD5.Text = xPreDatOver
        sPDT.Text = xPreDatTotal

        '      -------
        '      Letras:
        '      -------
        sLetT.Text = xLetrasTotal

        '      ------
        '      Totais
        '      ------

        sTot2.Text = xTot2
        sTot3.Text = xTot3
        sTot4.Text = xTot4
        sTot5.Text = xTot5
        sTotT.Text = xTotT

        Call xShowActividades()

    End Function


    ''' <summary>
    ''' Opens PCFMKT in shared mode and orders it by tag PCFMKT1. It queries the records for the
    ''' current client and adds one tab-separated grid row per record. Each row holds date, subject,
    ''' type, K_VEND, follow-up date, status, status date and record number. It always returns True.
    ''' </summary>
    Function xShowActividades()
        Dim mData As String
        mData = ""
        ' The client code is placed as-is between single quotes in the query text.
        mFilter = "K_CLIENT = '" & zCliCode & "'"

        Grid1.Rows.Count = 1
        ' Repainting stays off while rows are added and is switched back on once the loop ends.
        Grid1.Redraw = False
        XUSE(fPCFMKT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMKT1"))
        sx_Query(mFilter)
        TotRec = sx_RecCount
        sx_GoTop()
        While sx_Eof() = 0
            ' The leading tab leaves the first column empty, so the record's fields start in
            ' column 1.
            mData = vbTab
            mData = mData & xx_GetDateString("K_DATE") & vbTab
            mData = mData & sx_GetString("K_ASSUNTO") & vbTab
            mData = mData & sx_GetString("K_TYPE_ACT") & vbTab
            mData = mData & sx_GetString("K_VEND") & vbTab
            ' The follow-up cell is left empty when the raw field starts with a space. It is also
            ' empty when the date's year is 2009 or earlier, so a 2008 follow-up shows blank and
            ' only a 2010 or later date is written.
            If Mid(CStr(sx_GetString("K_FOLLOW")), 1, 1) = Space(1) Then
                mData = mData & vbTab
            ElseIf CDate(xx_GetDateString("K_FOLLOW")).Year > 2009 Then
                mData = mData & xx_GetDateString("K_FOLLOW") & vbTab
            Else
                mData = mData & vbTab
            End If
            mData = mData & sx_GetString("K_STATUS") & vbTab
            ' The status date uses the same year rule, but the blank test trims the whole field
            ' instead of checking its first character.
            If Trim(CStr(sx_GetString("K_STAT_DT"))) = "" Then
                mData = mData & vbTab
            ElseIf CDate(xx_GetDateString("K_STAT_DT")).Year > 2009 Then
                mData = mData & xx_GetDateString("K_STAT_DT") & vbTab
            Else
                mData = mData & vbTab
            End If
            ' The record number goes into the last column, where Grid1_AfterRowColChange reads it
            ' back.
            mData = mData & sx_RecNo()
            Grid1.AddItem(mData)
            sx_Skip(1)
        End While
        ' Closes every open area, not only PCFMKT.
        sx_CloseAll()
        Grid1.Redraw = True
        mGridActive = False
        ' The filter is cleared after use, so later code starts with an empty mFilter.
        mFilter = ""

        Return True

    End Function

    ''' <summary>
    ''' The form is disposed before the invoice form opens modally, so returning from that form does
    ''' not bring this one back. btnFicha and btnCRec follow the same pattern.
    ''' </summary>
    Private Sub btnFact_Click(sender As System.Object, e As System.EventArgs) Handles btnFact.Click
        Me.Dispose()
        Dim myForm = New PCFFCT_Faturas_de_Cliente
        myForm.ShowDialog()
    End Sub

    Private Sub btnFicha_Click(sender As System.Object, e As System.EventArgs) Handles btnFicha.Click
        Me.Dispose()
        Dim myForm = New NORVALIA_Ficha
        myForm.ShowDialog()
    End Sub

    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        Call xPrintFichaCli()
    End Sub

    Private Sub btnTxn_Click(sender As System.Object, e As System.EventArgs) Handles btnTxn.Click
        ' Only shows a message; no list of items is opened.
        MsgBox("Artigos adquiridos pelo o Cliente")
    End Sub

    Private Sub btnCRec_Click(sender As System.Object, e As System.EventArgs) Handles btnCRec.Click
        Me.Dispose()
        Dim myForm = New NORVALIA_Conta_Corrente
        myForm.ShowDialog()
    End Sub

    Private Sub NORVALIA_Generic_Info_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
            Exit Sub
        End If
        If e.KeyCode = Keys.I Then
            Call xPrintFichaCli()
        End If

    End Sub

    Private Sub btnReturn_Click(sender As System.Object, e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Moves one record forward in the index chosen by mSeqP, where 1, 2 or 3 selects a tag and any
    ''' other value sets no order. At end of file it closes, warns and leaves mPointerP2 unchanged.
    ''' Otherwise it stores the new record number, closes the file, then reloads and redisplays.
    ''' </summary>
    Private Sub btnNext_Click(sender As System.Object, e As System.EventArgs) Handles btnNext.Click
        Dim mBuffer
        Call XUSE(fNORVALIA, "SHARE")
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("NORVALIA1"))
            Case 2
                sx_SetOrder(sx_TagArea("NORVALIA2"))
            Case 3
                sx_SetOrder(sx_TagArea("NORVALIA3"))
        End Select
        sx_Go(mPointerP2)
        sx_Skip(1)
        If sx_Eof() <> 0 Then
            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If
        mPointerP2 = sx_RecNo()
        sx_Close()

        Call xLoadClientData(mPointerP2)
        Call xCalcLetras()
        Call xReceivables()
        Call xInvoiced()
        Call xComprasUltAno()
        Call xGuiasPendentes()
        Call xPendingOrders()
        Call xCalcTotais()

        Call xShowData()


    End Sub

    ''' <summary>
    ''' Mirrors btnNext, stepping back one record and stopping with a message at the start of the
    ''' file.
    ''' </summary>
    Private Sub btnPrev_Click(sender As System.Object, e As System.EventArgs) Handles btnPrev.Click
        Dim mBuffer
        Call XUSE(fNORVALIA, "SHARE")
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("NORVALIA1"))
            Case 2
                sx_SetOrder(sx_TagArea("NORVALIA2"))
            Case 3
                sx_SetOrder(sx_TagArea("NORVALIA3"))
        End Select
        sx_Go(mPointerP2)
        sx_Skip(-1)
        If sx_Bof() <> 0 Then
            sx_Close()
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If
        mPointerP2 = sx_RecNo()
        sx_Close()

        Call xLoadClientData(mPointerP2)
        Call xCalcLetras()
        Call xReceivables()
        Call xInvoiced()
        Call xComprasUltAno()
        Call xGuiasPendentes()
        Call xPendingOrders()
        Call xCalcTotais()

        Call xShowData()

    End Sub
    ''' <summary>
    ''' Sets captions for "p", "e" or "s". Any other mLang leaves the designer texts unchanged.
    ''' </summary>
    Function set_prompts(mLang As String)

        If mLang = "p" Then
            Me.Text = "Dranovik 2000 - Informação Generica"
            btnPrint.Text = "Imprime"
            btnReturn.Text = "Retorna"

            lNome.Text = "Nome"
            lContact.Text = "Contacto"
            lAddr.Text = "Endereço"
        ElseIf mLang = "e" Then
            Me.Text = "Dranovik 2000 - Data Base"
            btnPrint.Text = "Print"
            btnReturn.Text = "Return"

            lNome.Text = "Name"
            lContact.Text = "Contact"
            lAddr.Text = "Address"
        ElseIf mLang = "s" Then
            Me.Text = "Dranovik 2000 - Base de Datos"
            btnPrint.Text = "Imprimir"
            btnReturn.Text = "Retornar"
            lNome.Text = "Nombre"
            lContact.Text = "Contacto"
            lAddr.Text = "Endereço"
        End If

    End Function

    ''' <summary>
    ''' Runs whenever the current cell moves. The row-count check skips reading when the grid holds
    ''' only its first row.
    ''' </summary>
    Private Sub Grid1_AfterRowColChange(sender As System.Object, e As C1.Win.C1FlexGrid.RangeEventArgs) Handles Grid1.AfterRowColChange

        Dim A As Integer
        Dim B, C, D
        If Grid1.Rows.Count > 1 Then
            ' The last column holds the record number written by xShowActividades, which is
            ' converted to Integer here.
            A = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            C = Grid1.Cols("Act")
            D = Grid1.GetData(Grid1.Row, 1)
            B = Grid1.GetData(Grid1.Row, 2)
            B = Grid1.GetData(Grid1.Row, 3)
            B = Grid1.GetData(Grid1.Row, 4)
            B = Grid1.GetData(Grid1.Row, 5)
        End If

    End Sub
End Class
