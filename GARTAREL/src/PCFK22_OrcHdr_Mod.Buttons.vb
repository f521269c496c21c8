' Steps through quote header records in the fPCFORC table one at a time, using the saved record
' pointer mPointer1, and handles the form's buttons, keys and date fields. Each handler that reads
' data opens the table in shared mode with XUSE, moves to mPointer1 with sx_Go, reads fields by
' name and closes the table again, so no table stays open between clicks. Moving to another record
' reloads the notes, quote and client data, then sets the form back to read-only with xProtect.
' xOpenEdit undoes that lock. Printing sets shared report variables before the CRPrint dialog is
' shown.
Imports Odbc
Imports GARTAREL.Dranovik1
Imports GARTAREL.Dranovik2
Imports System.Data.SqlClient
Imports GARTAREL.DranovikX
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Apollo.ApolloAPI
Imports GARTAREL.PCFK50_Ext
Partial Public Class PCFK22_OrcHdr_Mod
    Inherits System.Windows.Forms.Form

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click

        ' The table is reopened on the remembered record, so mPointer1 must hold the record now on
        ' screen or the skip starts from the wrong place.
        XUSE(fPCFORC, "SHARE")
        sx_Go(mPointer1)

        ' At end of file the table is closed before the message, and mPointer1 and the form still
        ' show the previous record.
        sx_Skip(1)
        If sx_Eof() <> 0 Then
            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Fields are read while the table is still on the new record, and mPointer1 is updated so
        ' later clicks and printing continue from here.
        mCliCode = sx_GetString("K_CLIENT")
        mCliName = sx_GetString("K_NAME")
        mNumber = sx_GetString("K_ORCAM")
        mStatus = sx_GetString("K_STATUS")
        mPointer1 = sx_RecNo()

        sx_Close()
        ' Called after sx_Close; the notes shown next come from mNotesText.
        xGetNotes("O", mNumber)

        sNotes.Text = mNotesText

        NicePanel2.HeaderText = Trim(mCliCode) & " - " & Trim(mCliName)

        xLoadOrcData()
        xLoadClientData()

        ' Each newly shown record starts read-only, with edit available and save hidden.
        xProtect()

        btnEdita.Visible = True
        btnSave.Visible = False


    End Sub

    Private Sub btnItems_Click(sender As Object, e As EventArgs) Handles btnItems.Click

        ' This form is closed before the items list opens as a modal dialog.
        Dispose()

        Dim Dialog = New PCFK23_ListItems
        Dialog.ShowDialog()

    End Sub

    ''' <summary>
    ''' Some controls are made read-only with Locked and others with Enabled = False. A control
    ''' added to the form needs a line here and in xOpenEdit.
    ''' </summary>
    Private Function xProtect()

        sNumber.Locked = True
        sCompany.Locked = True
        sContact.Locked = True
        sDate.Locked = True
        sPedido.Locked = True
        sRef.Locked = True
        sMoeda.Enabled = False
        sCambio.Locked = True
        sPrazo.Locked = True
        sVend.Enabled = False
        sDept.Enabled = False
        sObra.Enabled = False
        sValid.Locked = True
        sValidDt.Locked = True
        sPrazoEnt.Locked = True
        sPrazoEntDt.Locked = True
        sSin.Locked = True
        sName.Locked = True
        sAddr1.Locked = True
        sAddr2.Locked = True
        sCity.Locked = True
        sPostal.Locked = True
        sPtlNm.Locked = True
        sCountry.Locked = True
        sPhone.Locked = True
        sMovel.Locked = True
        sFax.Locked = True
        sEmail.Locked = True
        sPlafond.Locked = True
        sObs1.Locked = True
        sObs2.Locked = True
        sObs3.Locked = True
        sNotes.Enabled = False
        sEmailSt.Enabled = False
        sEmailDt.Locked = True
        sEmailHr.Locked = True
        sOper.Enabled = False
        sEmailAddr.Locked = True

    End Function

    ''' <summary>
    ''' Reverses xProtect except for sNumber, sValidDt and sPrazoEntDt, which stay locked. The two
    ''' dates are filled by the sValid and sPrazoEnt change handlers.
    ''' </summary>
    Private Function xOpenEdit()

        sCompany.Locked = False
        sContact.Locked = False
        sDate.Locked = False
        sPedido.Locked = False
        sRef.Locked = False
        sMoeda.Enabled = True
        sCambio.Locked = False
        sPrazo.Locked = False
        sVend.Enabled = True
        sDept.Enabled = True
        sObra.Enabled = True
        sValid.Locked = False
        sPrazoEnt.Locked = False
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
        sPlafond.Locked = False
        sObs1.Locked = False
        sObs2.Locked = False
        sObs3.Locked = False
        sNotes.Enabled = True
        sEmailSt.Enabled = True
        sEmailDt.Locked = False
        sEmailHr.Locked = False
        sOper.Enabled = True
        sEmailAddr.Locked = False

        UltraTabPageControl1.Focus()
        ' Focus goes to sCompany when the header tab (0) is shown and to sObs1 when the notes tab
        ' (2) is shown. The e-mail tab leaves focus on the tab page.
        If UltraTabControl1.SelectedTab.Index = 0 Then
            sCompany.Focus()
        ElseIf UltraTabControl1.SelectedTab.Index = 2 Then
            sObs1.Focus()
        End If

    End Function

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' Client, number and authorization flag come from the stored record, not from the form
        ' fields.
        XUSE(fPCFORC, "SHARE")
        sx_Go(mPointer1)

        mCliCode = sx_GetString("K_CLIENT")
        mNumber = Trim(sx_GetString("K_ORCAM"))
        Dim xStat = Trim(sx_GetString("K_AUTORIZA"))
        sx_Close()

        ' The check applies only when mContrib equals this value. A flag of "?" blocks printing
        ' until approval, "x" blocks it as refused, and any other flag prints.
        If Trim(mContrib) = "599999990" Then
            If xStat = "?" Then
                MsgBox("Impressão só depois de Orçamento Aprovado", vbExclamation)
                Exit Sub
            ElseIf xStat = "x" Then
                MsgBox("Orçamento Não foi Autorizado - Não pode imprimir", vbCritical)
                Exit Sub
            End If
        End If

        ' Totals are calculated first, then header and item data are built for mNumber. All report
        ' settings, including the report file under mPath8 and the subreport name, are assigned
        ' before CRPrint is created.
        xCalcOrcCli(mNumber)

        xCriaOrcHeader()
        mRepName = "ORÇAMENTO:"
        mPrtFilter = ""
        mFunction = "Print Orc"
        xCriaOrcItens(mNumber)
        mReport = mPath8 & "CR_PCFK70.rpt"
        mSubFilter = ""
        mSubRep = "Subreport1"
        mChangeSeq = False

        ' The wait cursor stays on while the modal report dialog is open and is reset after it is
        ' disposed.
        Cursor = Cursors.WaitCursor

        Dim Dialog = New CRPrint
        Dialog.ShowDialog()
        Dialog.Dispose()
        Cursor = Cursors.Default
    End Sub

    Private Sub PCFK22_OrcHdr_Mod_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        ' Escape closes the form, Tab also sends a Home key, and every other key goes to xSetKey.
        If e.KeyCode = Keys.Escape Then
            Dispose()
        ElseIf e.KeyCode = Keys.Tab Then
            SendKeys.Send("{HOME}")

        Else
            xSetKey(e.KeyCode)
        End If

    End Sub

    Public Function xSetTooltips()

        Dim xHlp0 = "O nome do Cliente"
        Dim xHlp1 = "Data do Orçamento"
        Dim xHlp2 = "EUR, USD, etc."
        Dim xHlp3 = "Para moedas diferentes de EUR entrar aqui o câmbio em relação ao EUR"
        Dim xHlp4 = "Prazo de Pagamento"
        Dim xHlp5 = "Código de Vendedor"
        Dim xHlp7 = "Notas diversas. Faça clique com o botão direito para um menu de opções"
        Dim xHlp8 = "Orçamento anterior"
        Dim xHlp9 = "Orçamento seguinte"
        Dim xHlp10 = "Abre os campos para serem alterados"
        Dim xHlp11 = "Guarda os dados do Orçamento"
        Dim xHlp12 = "Imprime o Orçamento"
        Dim xHlp13 = "Visualiza os items do Orçamento"
        Dim xHlp14 = "Visualiza a ficha de Cliente"

        ' sContact shares the customer-name help text with sCompany.
        Me.ToolTip1.SetToolTip(Me.sCompany, xHlp0)
        Me.ToolTip1.SetToolTip(Me.sContact, xHlp0)
        Me.ToolTip1.SetToolTip(Me.sDate, xHlp1)
        Me.ToolTip1.SetToolTip(Me.sMoeda, xHlp2)
        Me.ToolTip1.SetToolTip(Me.sCambio, xHlp3)
        Me.ToolTip1.SetToolTip(Me.sPrazo, xHlp4)
        Me.ToolTip1.SetToolTip(Me.sVend, xHlp5)
        Me.ToolTip1.SetToolTip(Me.sNotes, xHlp7)
        Me.ToolTip1.SetToolTip(Me.btnPrev, xHlp8)
        Me.ToolTip1.SetToolTip(Me.btnNext, xHlp9)
        Me.ToolTip1.SetToolTip(Me.btnEdita, xHlp10)
        Me.ToolTip1.SetToolTip(Me.btnSave, xHlp11)
        Me.ToolTip1.SetToolTip(Me.btnPrint, xHlp12)
        Me.ToolTip1.SetToolTip(Me.btnItems, xHlp13)
        Me.ToolTip1.SetToolTip(Me.btnCliObs, xHlp14)

    End Function

    Private Sub Grid2_InitializeLayout(sender As Object, e As InitializeLayoutEventArgs)

        ' Column names must match the grid's data source, or the lookup by name fails.
        Grid2.DisplayLayout.Bands(0).Columns("Produto").Width = 75
        Grid2.DisplayLayout.Bands(0).Columns("Nome").Width = 235
        Grid2.DisplayLayout.Bands(0).Columns("Quant").Width = 90
        Grid2.DisplayLayout.Bands(0).Columns("Valor").Width = 90
        Grid2.DisplayLayout.Bands(0).Columns("Quant").CellAppearance.TextHAlign = HAlign.Right
        Grid2.DisplayLayout.Bands(0).Columns("Valor").CellAppearance.TextHAlign = HAlign.Right

    End Sub

    Private Sub sPrazoEnt_Change(sender As Object, e As EventArgs) Handles sPrazoEnt.Change
        ' Non-numeric text leaves the date unchanged. The delivery date is sDate plus the whole
        ' number of days, so 10 gives ten days after the quote date, and Int truncates 7.5 to 7.
        ' DateValue throws if sDate is not a valid date.
        If Not IsNumeric(sPrazoEnt.Text) Then Exit Sub
        sPrazoEntDt.Text = DateAdd(DateInterval.Day, Int(sPrazoEnt.Text), DateValue(sDate.Text))
    End Sub

    Private Sub sValid_Change(sender As Object, e As EventArgs) Handles sValid.Change
        ' Same rule as delivery: the validity date is sDate plus sValid days, and it is skipped
        ' while the entry is not numeric.
        If Not IsNumeric(sValid.Text) Then Exit Sub
        sValidDt.Text = DateAdd(DateInterval.Day, Int(sValid.Text), DateValue(sDate.Text))
    End Sub

    Private Sub btnCliObs_Click(sender As Object, e As EventArgs) Handles btnCliObs.Click
        ' The client sheet opens modally and is not disposed here.
        Dim Dialog = New NORVALIA_Ficha
        Dialog.ShowDialog()
    End Sub

    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        ' Closes the form the same way Escape does.
        Dispose()
    End Sub
End Class
