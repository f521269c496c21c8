' Event handlers and helpers for a customer order form. The Prev and Next buttons step through the
' order table in index order, and Print sends the current order to a report dialog. Other members
' lock or unlock the edit fields, set tooltips, work out the delivery lead time from two dates,
' and fill the delivery address from the alternate-address table or the client's main address.
' Every table access here opens the file in shared mode, positions on a record, reads it and
' closes it again. The record number kept in mPointer1 is therefore the only position carried from
' one click to the next. After a move, xLoadEncData and xLoadClientData refill the form, and the
' panel header is rebuilt from mCliCode, mCliName and mNumber.
Imports VB = Microsoft.VisualBasic
Imports Apollo
Imports Dranovik
Imports Dranovik.Dranovik1
Imports System.Object
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports System.Math

Partial Public Class PCFL22
    Inherits System.Windows.Forms.Form

    Private Sub btnPrev_Click(sender As System.Object, e As System.EventArgs) Handles btnPrev.Click

        ' The table is reopened on every click, so navigation restarts from the record number
        ' saved in mPointer1.
        DranovikX.XUSE(fPCFECL, "SHARE")

        ' Skip follows the PCFECL1 index order, so "previous" means previous by that index, not by
        ' physical record number.
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFECL1"))
        ApolloAPI.sx_Go(mPointer1)
        ApolloAPI.sx_Skip(-1)
        ' Stepping back from the first indexed record sets Bof. The table is closed and mPointer1
        ' is left alone, so the form keeps showing the current order.
        If ApolloAPI.sx_Bof() Then
            ApolloAPI.sx_Close()
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' The new record number is saved before closing; the next Prev or Next click starts from
        ' it.
        mPointer1 = ApolloAPI.sx_RecNo()
        ApolloAPI.sx_Close()

        xLoadEncData()
        xLoadClientData()
        ' mNumber is not trimmed here. For example, code "C01 ", name "Norte" and number "123"
        ' give "Encomenda C01-Norte (123)".
        NicePanel2.HeaderText = "Encomenda " + Trim(mCliCode) + "-" + Trim(mCliName) + " (" + mNumber + ")"

    End Sub

    Private Sub btnNext_Click(sender As System.Object, e As System.EventArgs) Handles btnNext.Click

        DranovikX.XUSE(fPCFECL, "SHARE")

        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFECL1"))
        ApolloAPI.sx_Go(mPointer1)
        ApolloAPI.sx_Skip(1)
        ' Mirrors btnPrev: past the last indexed record Eof is set, and the position stays where
        ' it was.
        If ApolloAPI.sx_Eof() Then
            ApolloAPI.sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If
        mPointer1 = ApolloAPI.sx_RecNo()
        ApolloAPI.sx_Close()

        xLoadEncData()
        xLoadClientData()
        NicePanel2.HeaderText = "Encomenda " + Trim(mCliCode) + "-" + Trim(mCliName) + " (" + mNumber + ")"

    End Sub

    Private Sub btnItems_Click(sender As System.Object, e As System.EventArgs) Handles btnItems.Click

        ' This form is disposed before the items form opens, so PCFL23 is shown modally on its own
        ' rather than on top of this one.
        Me.Dispose()
        Dim f As New PCFL23
        f.ShowDialog()

    End Sub

    ''' <summary>
    ''' Text boxes are made read-only through Locked, which keeps them readable, while the selector
    ''' controls are switched off through Enabled. xOpenEdit undoes most of this.
    ''' </summary>
    Private Function xProtect()

        sNumber.Locked = True                           '1
        sCompany.Locked = True                          '2
        sContact.Locked = True                          '3
        sDate.Locked = True                             '4
        sPrevista.Locked = True                             '5
        sPrazoEnt.Locked = True                             '6
        sPrazoPag.Locked = True                             '7
        sEncCli.Locked = True                           '8
        sRef.Locked = True                              '9
        sMoeda.Enabled = False                              '10
        sCambio.Locked = True                           '11
        sMethod.Enabled = False                            '12
        sVend.Enabled = False                          '13
        sResp.Enabled = False                             '14

        sSin.Locked = True                               '16
        sName.Locked = True                             '17
        sAddr1.Locked = True                            '18
        sAddr2.Locked = True                            '19
        sCity.Locked = True                             '20
        sPostal.Locked = True                           '21
        sPtlNm.Locked = True
        sCountry.Locked = True
        sPhone.Locked = True
        sMovel.Locked = True
        sFax.Locked = True
        sEmail.Locked = True

        sEntregaAddr1.Locked = True
        sEntregaAddr2.Locked = True
        sEntregaCity.Locked = True
        sEntregaPostal.Locked = True
        sEntregaPtlNm.Locked = True
        sEntregaCountry.Locked = True

        sPedeOp.Enabled = False
        sPedeDt.Locked = True
        sAuthOp.Enabled = False
        sAuthDt.Locked = True

        sObs1.Locked = True
        sObs2.Locked = True
        sObs3.Locked = True
        sNotes.Locked = True


    End Function

    ''' <summary>
    ''' Reverses xProtect except for sNumber and sPrazoEnt, which stay locked. sPrazoEnt is only
    ''' ever filled by the date calculation in sPrevista_Change.
    ''' </summary>
    Private Function xOpenEdit()

        sCompany.Locked = False                             '2
        sContact.Locked = False                             '3
        sDate.Locked = False                             '4
        sPrevista.Locked = False                             '5
        sPrazoPag.Locked = False                             '7
        sEncCli.Locked = False
        sRef.Locked = False
        sMoeda.Enabled = True
        sCambio.Locked = False
        sMethod.Enabled = True
        sVend.Enabled = True
        sResp.Enabled = True

        sSin.Locked = False
        sName.Locked = False
        sAddr1.Locked = False
        sAddr2.Locked = False
        sCity.Locked = False
        sPostal.Locked = False
        sPtlNm.Locked = False
        sCountry.Locked = False
        sPhone.Locked = False
        sMovel.Locked = False
        sFax.Locked = False
        sEmail.Locked = False

        sEntregaAddr1.Locked = False
        sEntregaAddr2.Locked = False
        sEntregaCity.Locked = False
        sEntregaPostal.Locked = False
        sEntregaPtlNm.Locked = False
        sEntregaCountry.Locked = False

        sPedeOp.Enabled = True
        sPedeDt.Locked = False
        sAuthOp.Enabled = True
        sAuthDt.Locked = False

        sObs1.Locked = False
        sObs2.Locked = False
        sObs3.Locked = False
        sNotes.Locked = False

        ' Focus goes to the page control first, so it has a known place to land before the
        ' tab-specific field below is chosen.
        UltraTabPageControl1.Focus()

        ' Focus goes to the first field of the selected tab page. Any index above 3 leaves
        ' focus on the page control.
        If UltraTabControl1.SelectedTab.Index = 0 Then
            sCompany.Focus()
        ElseIf UltraTabControl1.SelectedTab.Index = 1 Then
            sLocal.Focus()
        ElseIf UltraTabControl1.SelectedTab.Index = 2 Then
            sControlo.Focus()
        ElseIf UltraTabControl1.SelectedTab.Index = 3 Then
            sObs1.Focus()
        End If

    End Function

    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click

        DranovikX.XUSE(fPCFECL, "SHARE")
        ApolloAPI.sx_Go(mPointer1)
        ApolloAPI.sx_GetString("E_CLIENT")
        mNumber = Trim(ApolloAPI.sx_GetString("e_NUMBER"))
        ApolloAPI.sx_Close()
        ' The order number is read from the record at mPointer1 and passed to xCalcEncCli before
        ' the report settings are filled in.
        xCalcEncCli(mNumber)

        mReport = mPath8 + "CR_PCFL70.rpt"
        ' Both filters select by the same order number. Number "123" gives {pcfecl.E_NUMBER}='123'
        ' for the main report and {pcficl.I_NUMBER}='123' for SubReport1.
        mPrtFilter = "{pcfecl.E_NUMBER}='" + mNumber + "'"
        mSubFilter = "{pcficl.I_NUMBER}='" + mNumber + "'"
        mSubRep = "SubReport1"
        mChangeSeq = False

        mRepName = "Encomenda de Cliente"

        ' All the report settings above are assigned before CRPrint is created and shown modally.
        Dim f As New CRPrint
        f.ShowDialog()
        ' Disposed once the modal dialog returns, since ShowDialog does not dispose the form.
        f.Dispose()

    End Sub

    Private Sub PCFL22_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form. Enter and Down send Tab to move to the next control, and Up
        ' sends Shift+Tab to move back.
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
            Exit Sub
        ElseIf e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If

    End Sub

    ''' <summary>
    ''' Builds each tooltip text in a local and then attaches it to its control. sContact gets an
    ''' empty tooltip, sPrazoPag the payment-term text, sVend the salesperson text and sResp the
    ''' approver text.
    ''' </summary>
    Function xSetTooltips()

        Dim sCompany1, sContact1, sDate1, sPrevista1, sEncCli1, sRef1, sMoeda1, sCambio1, sPayTim1, sMethod1, sCode1 As Object
        Dim sSele1, sSele21, sNotes1, sPrev, sNext, sSave, sPrint, sItems As Object

        sCompany1 = "O nome do Cliente"
        sContact1 = ""
        sDate1 = "Data da Encomenda"
        sPrevista1 = "Data prevista de entrega para a totalidade da encomenda." + vbCrLf + "A cada item da encomenda poderá ser atribuida uma data de" + vbCrLf + "entrega, diferente desta data."
        sEncCli1 = "Nº de encomenda do Cliente"
        sRef1 = "A n/referência"
        sMoeda1 = "EUR, USD, etc."
        sCambio1 = "Para moedas diferentes de EUR entrar aqui o câmbio em relação ao EUR"
        sPayTim1 = "Prazo de Pagamento"
        sMethod1 = "Modo de Pagamento (Cheque, Letra, etc.)"
        sCode1 = "Código de Vendedor"
        sSele1 = "Código do Responsável pela aprovação da encomenda"
        sNotes1 = "Notas diversas. Faça clique com o botão direito para um menu de opções"
        sPrev = "Encomenda anterior"
        sNext = "Encomenda seguinte"
        sSave = "Guarda os dados da encomenda"
        sPrint = "Imprime a encomenda"
        sItems = "Visualiza os items da encomenda"

        ToolTip1.SetToolTip(Me.sCompany, sCompany1)
        ToolTip1.SetToolTip(Me.sContact, sContact1)
        ToolTip1.SetToolTip(Me.sDate, sDate1)
        ToolTip1.SetToolTip(Me.sPrevista, sPrevista1)
        ToolTip1.SetToolTip(Me.sEncCli, sEncCli1)
        ToolTip1.SetToolTip(Me.sRef, sRef1)
        ToolTip1.SetToolTip(Me.sMoeda, sMoeda1)
        ToolTip1.SetToolTip(Me.sCambio, sCambio1)
        ToolTip1.SetToolTip(Me.sPrazoPag, sPayTim1)
        ToolTip1.SetToolTip(Me.sMethod, sMethod1)
        ToolTip1.SetToolTip(Me.sVend, sCode1)
        ToolTip1.SetToolTip(Me.sResp, sSele1)
        ToolTip1.SetToolTip(Me.sNotes, sNotes1)

        ToolTip1.SetToolTip(Me.btnPrev, sPrev)
        ToolTip1.SetToolTip(Me.btnNext, sNext)
        ToolTip1.SetToolTip(Me.btnSave, sSave)
        ToolTip1.SetToolTip(Me.btnPrint, sPrint)
        ToolTip1.SetToolTip(Me.btnItems, sItems)

    End Function

    Private Sub Grid2_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid2.InitializeLayout

        ' Columns are looked up by key in band 0, so the grid's data source must supply columns
        ' named Produto, Nome, Quant and Valor.
        Grid2.DisplayLayout.Bands(0).Columns("Produto").Width = 74
        Grid2.DisplayLayout.Bands(0).Columns("Nome").Width = 228
        Grid2.DisplayLayout.Bands(0).Columns("Quant").Width = 90
        Grid2.DisplayLayout.Bands(0).Columns("Valor").Width = 93

        ' The quantity and value columns are right-aligned so their digits line up.
        Grid2.DisplayLayout.Bands(0).Columns("Quant").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        Grid2.DisplayLayout.Bands(0).Columns("Valor").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right


    End Sub

    Private Sub btnCliObs_Click(sender As System.Object, e As System.EventArgs) Handles btnCliObs.Click

        Dim CLI As New NORVALIA_Ficha
        CLI.ShowDialog()

    End Sub

    ''' <summary>
    ''' Handles changes to both the order date and the forecast date, so the lead time is
    ''' recalculated whichever one is edited.
    ''' </summary>
    Private Sub sPrevista_Change(sender As Object, e As System.EventArgs) Handles sPrevista.Change, sDate.Change

        ' Both empty-mask forms mean no forecast date has been entered, so the lead time is reset
        ' to 0.
        If sPrevista.Text = "__/__/____" Or sPrevista.Text = "  /  /    " Then
            sPrazoEnt.Text = 0
            Exit Sub
        End If

        ' Partly typed or invalid dates leave sPrazoEnt at its last value instead of clearing it.
        If Not IsDate(sPrevista.Text) Or Not IsDate(sDate.Text) Then
            Exit Sub
        End If

        Dim prev As DateTime = CDate(sPrevista.Text)
        Dim enc As DateTime = CDate(sDate.Text)

        Dim pz_prev
        ' The result is in whole days from the order date to the forecast date. An order on day 10
        ' with a forecast of day 25 of the same month gives 15. A forecast before the order date
        ' gives a negative number.
        pz_prev = DateDiff(DateInterval.Day, enc, prev)
        sPrazoEnt.Text = pz_prev

    End Sub

    Private Sub sLocal_CLICKeVENT(ByVal sender As Object, ByVal e As System.EventArgs) Handles sLocal.ClickEvent

        Dim ExtraDescr As Object = sLocal.EditText

        Dim ANAG As Object
        ANAG = DranovikX.XUSE(fPCFALT, "SHARE")

        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFALT1"))
        ' The seek key is the client code followed directly by the location code typed in sLocal,
        ' under the PCFALT1 index.
        ApolloAPI.sx_Seek(mCliCode + ExtraDescr)

        ' If no matching location is found, the delivery fields keep their current contents.
        If Not ApolloAPI.sx_Eof() Then

            sEntregaLocal.Text = ApolloAPI.sx_GetString("A_LOCAL")
            sEntregaAddr1.Text = ApolloAPI.sx_GetString("A_ADDR_1")
            sEntregaAddr2.Text = ApolloAPI.sx_GetString("A_ADDR_2")
            sEntregaCity.Text = ApolloAPI.sx_GetString("A_CITY")
            sEntregaPostal.Text = ApolloAPI.sx_GetString("A_POSTAL")
            sEntregaPtlNm.Text = ApolloAPI.sx_GetString("A_PTL_NM")
            sEntregaCountry.Text = ApolloAPI.sx_GetString("A_COUNTRY")

        End If

        ApolloAPI.sx_Close()

    End Sub

    Private Sub btnLocais_Click(sender As System.Object, e As System.EventArgs) Handles btnLocais.Click

        Dim ExtraDescr As New NORVALIA_Locais
        ExtraDescr.ShowDialog()

        ' Addresses are reloaded after the locations dialog closes, so locations added or changed
        ' there show up here.
        xLoadEndereços()

    End Sub

    Private Sub btnSede_Click(sender As System.Object, e As System.EventArgs) Handles btnSede.Click

        ' Location code "00" is used for the client's main address. The delivery fields are copied
        ' from the client address fields on the first tab.
        sEntregaLocal.Text = "00"
        sEntregaAddr1.Text = sAddr1.Text
        sEntregaAddr2.Text = sAddr2.Text
        sEntregaCity.Text = sCity.Text
        sEntregaPostal.Text = sPostal.Text
        sEntregaPtlNm.Text = sPtlNm.Text
        sEntregaCountry.Text = sCountry.Text

    End Sub

End Class
