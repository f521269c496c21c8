' Opens a new quote for the client held in Dranovik1. Loading the form takes the next quote number
' from the shared counter in fPCFCNF, fills the currency, salesperson, department and obra pick
' lists, and then copies the client's address, contacts and terms into the form through xLoadData.
' The quote number and client data live in Dranovik1 fields, which the other handlers read and
' update. Saving appends one header record to fPCFORC, stores the notes, writes a log entry and
' hands over to the item list form. Cancelling, or a client that cannot be found, steps the
' counter back if no later number has been issued. The sx_ calls take no table argument and act on
' the table opened by the latest DranovikX.XUse, so each table here is closed before the next one
' is opened.
Imports Apollo.ApolloAPI

Public Class PCFK21_OrcHdr_Add
    ''' <summary>
    ''' Client warning text read in xLoadData; after the client table is closed it is shown in a
    ''' message box if it is not blank.
    ''' </summary>
    Dim mWarning

    ''' <summary>
    ''' The quote number is reserved and committed first, and the pick lists are built before
    ''' xLoadData runs, because xLoadData sets the selected salesperson in a list that must already
    ''' be filled.
    ''' </summary>
    Private Sub PCFK21_OrcHdr_Add_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mKeyValue, mKey, mLoop, mValue, mPrefix, mSufix, mMax, mCount

        ' The loop body always runs exactly once, since mLoop is set to False inside it.
        mLoop = True
        Do While mLoop = True
            DranovikX.XUse(Dranovik1.fPCFCNF, "RW")
            sx_GoTop()
            ' R_QUOTNUM holds a three-character prefix followed by a five-digit counter, and only
            ' the first record of the table is read.
            mKey = sx_GetString("R_QUOTNUM")
            mKeyValue = CInt(Mid(mKey, 4, 5))
            mPrefix = Mid(mKey, 1, 3)
            ' Adding 100001 and dropping the leading digit both increments and zero-pads the
            ' counter: 41 gives 100042, which becomes "00042". A counter of 99999 gives 200000 and
            ' wraps to "00000".
            mSufix = Mid(100001 + mKeyValue, 2, 5)
            mValue = mPrefix & mSufix
            ' The new value is committed before anything else happens, so a session reading the
            ' counter afterwards gets the next number. Dranovik1.mNumber keeps it for saving and
            ' for the rollback on cancel or on a missing client.
            sx_PutString("R_QUOTNUM", mValue)
            sx_Commit()
            sx_Close()
            mLoop = False
            Dranovik1.mNumber = mValue
        Loop

        'Ficha do Orçamento
        Dranovik1.mStatus = "A"
        sNumber.Text = Dranovik1.mNumber

        'recupera notes do orçamento
        DranovikX.xGetNotes("O", Dranovik1.mNumber)
        sNotes.Text = Dranovik1.mNotesText

        'actualiza barra de titulo da lista de artigos do orçamento
        NicePanel2.HeaderText = Trim(Dranovik1.mCliCode) & "-" & Trim(Dranovik1.mCliName)

        ' Moeda
        sMoeda.AllHeaderCaptions = "Moeda"
        ' Only EUR and USD are offered, and the loop adds rows 0 and 1.
        sMoeda.MaxVisible = 2
        Dim mMoeda(2) As String
        mMoeda(0) = "EUR"
        mMoeda(1) = "USD"

        Dim mCountMoeda = 0
        Do While mCountMoeda <= 1
            sMoeda.AddRow()
            sMoeda.ItemText(mCountMoeda, 0) = mMoeda(mCountMoeda)
            mCountMoeda = mCountMoeda + 1
        Loop
        ' EUR is the default, so the exchange rate field stays hidden until sMoeda_SelChange sees
        ' another currency.
        sMoeda.EditText = mMoeda(0)
        sCambio.Visible = False
        lblCambio.Visible = False

        ' vendedores
        DranovikX.XUse(Dranovik1.fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod;Vendedor"
        ' MaxVisible is set to the number of records in fPCFVEN. Rows are added in the table's
        ' current order, and mCount holds the index of the row just added, so ItemText fills
        ' column 0 with the code and column 1 with the name.
        mMax = sx_RecCount()
        sVend.MaxVisible = mMax
        sx_GoTop()
        mCount = 0
        Do While sx_Eof() = 0
            sVend.AddRow()
            sVend.ItemText(mCount, 0) = sx_GetString("A_CODE")
            sVend.ItemText(mCount, 1) = sx_GetString("A_NAME")
            mCount = mCount + 1
            sx_Skip(1)
        Loop
        sx_Close()

        ' Departments are loaded the same way as salespeople, but from fPCFDPT.
        DranovikX.XUse(Dranovik1.fPCFDPT, "SHARE")
        sDept.AllHeaderCaptions = "Cod;Dept"
        mMax = sx_RecCount()
        sDept.MaxVisible = mMax
        sx_GoTop()
        mCount = 0
        Do While sx_Eof() = 0
            sDept.AddRow()
            sDept.ItemText(mCount, 0) = sx_GetString("A_CODE")
            sDept.ItemText(mCount, 1) = sx_GetString("A_NAME")
            mCount = mCount + 1
            sx_Skip(1)
        Loop
        sx_Close()

        DranovikX.XUse(Dranovik1.fPCFOBR, "SHARE")
        sObra.AllHeaderCaptions = "Cod;Nome"
        mMax = sx_RecCount()
        ' Unlike the other two lists, the obra list shows at most 10 rows and reads the O_OBRA and
        ' O_NAME fields.
        sObra.MaxVisible = 10
        sx_GoTop()
        mCount = 0
        Do While sx_Eof() = 0
            sObra.AddRow()
            sObra.ItemText(mCount, 0) = sx_GetString("O_OBRA")
            sObra.ItemText(mCount, 1) = sx_GetString("O_NAME")
            mCount = mCount + 1
            sx_Skip(1)
        Loop
        sx_Close()

        ' Regional detection is turned off so the decimal and grouping symbols set below from
        ' Dranovik1 take effect.
        sCambio.NumberDetectRegionalOptions = False
        sCambio.NumberDigitGroupingSymbol = "~"

        sCambio.NumberDecimalSymbol = Dranovik1.mDecSym
        ' This assignment replaces the "~" set just above, so the grouping symbol in use comes
        ' from Dranovik1.mDecSep. The rate is shown with five decimal places.
        sCambio.NumberDigitGroupingSymbol = Dranovik1.mDecSep
        sCambio.NumberOfDecimalDigits = 5

        ' carrega dados do orçamento
        xLoadData()

        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The "Retorna" tool closes the form, and any other tool key is passed to
    ''' Dranovik1.xToolBar1Click along with this form.
    ''' </summary>
    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs)
        Dim mRecPointer, mKeyArea
        If e.Tool.Key = "Retorna" Then
            Dispose()
        Else
            Call Dranovik1.xToolBar1Click(mRecPointer, e.Tool.Key, mKeyArea, Me)
        End If
    End Sub

    ''' <summary>
    ''' Any currency other than EUR shows the exchange rate for entry. Going back to EUR hides it
    ''' and resets it to 1, so an old rate is not saved in K_CAMBIO with a euro quote.
    ''' </summary>
    Private Sub sMoeda_SelChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles sMoeda.SelChange
        If sMoeda.Text = "EUR" Then
            sCambio.Visible = False
            lblCambio.Visible = False
            sCambio.Text = 1
        Else
            sCambio.Visible = True
            lblCambio.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Looks up Dranovik1.mCliCode in the client table through the NORVALIA1 index. On a match it
    ''' copies the client's data and the quote defaults into the form; otherwise it gives back the
    ''' reserved quote number and disposes the form.
    ''' </summary>
    Function xLoadData()
        'coloca defaults no campo de perdido por a
        DranovikX.XUse(Dranovik1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(Dranovik1.mCliCode)
        If sx_Found() = True Then

            'actualiza dados do cliente
            Dranovik1.mCliCode = sx_GetString("C_CLIENT")
            Dranovik1.mCliName = sx_GetString("C_NAME")

            'dados do cliente
            sCompany.Text = Dranovik1.mCliName
            sName.Text = Dranovik1.mCliName
            sContact.Text = sx_GetString("C_CONTACT")
            ' When Dranovik1.mContrib matches this one value, the payment term is set to 0 days
            ' and, further down, the validity to 5 days. Every other client gets its own C_DAYS_PP
            ' and 15 days.
            If Trim(Dranovik1.mContrib) = "502884347" Then
                sPrazo.Text = 0
            Else
                sPrazo.Text = sx_GetDouble("C_DAYS_PP")
            End If
            sVend.EditText = sx_GetString("C_VEND")
            sSin.Text = sx_GetString("C_SIN")
            sAddr1.Text = sx_GetString("C_ADDR_1")
            sAddr2.Text = sx_GetString("C_ADDR_2")
            sCity.Text = sx_GetString("C_CITY")
            sPostal.Text = sx_GetString("C_POSTAL")
            sPtlNm.Text = sx_GetString("C_PTL_NM")
            sCountry.Text = sx_GetString("C_COUNTRY")
            sPhone.Text = sx_GetString("C_PHONE1")
            sFax.Text = sx_GetString("C_PHONE2")
            ' The e-mail address is read from the C_PHONE3 field and shown in lower case.
            sEmail.Text = LCase(sx_GetString("C_PHONE3"))
            sMovel.Text = sx_GetString("C_PHONE4")

            mWarning = sx_GetString("C_WARN")

            'dados de plafond
            Dranovik1.mPlafMoe = sx_GetString("C_PLAF_MOE")
            ' The credit limit values go only into Dranovik1; no control on this form shows them.
            Dranovik1.mPlafond = sx_GetDouble("C_PLAFOND")
            Dranovik1.mPlafInt = sx_GetDouble("C_PLAF_INT")
            Dranovik1.mPlafond2 = sx_GetDouble("C_PLAFOND2")
            Dranovik1.mPlafInt2 = sx_GetDouble("C_PLAF_IN2")

            'dados do orçamento
            sDate.Text = Today
            sPedido.Text = Today
            If Trim(Dranovik1.mContrib) = "502884347" Then
                sValid.Text = 5
            Else
                sValid.Text = 15
            End If
            sPrazoEnt.Text = 3
            ' Each target date is the day count added to the quote date. With 15 validity days the
            ' valid-until date is 15 days after today, and with the default 3 the delivery date is
            ' 3 days after today.
            sValidDt.Text = DateAdd(DateInterval.Day, Int(sValid.Text), DateValue(sDate.Text))
            sPrazoEntDt.Text = DateAdd(DateInterval.Day, Int(sPrazoEnt.Text), DateValue(sDate.Text))
            ' The reference and observation fields start as 40 blanks each.
            sRef.Text = Space(40)
            sObs1.Text = Space(40)
            sObs2.Text = Space(40)
            sObs3.Text = Space(40)
            sMoeda.EditText = "EUR"
            sCambio.Text = 1
            sx_Close()

            'display warning message
            If Trim(mWarning) <> "" Then
                MsgBox(mWarning, MsgBoxStyle.Information)
            End If

            'lock some fields
            sCompany.Locked = True
            ' Fields that come from the client record or from the day counts are locked. The two
            ' dates then change only through sValid_Change and sPrazoEnt_Change.
            sValidDt.Locked = True
            sPrazoEntDt.Locked = True
            sSin.Locked = True
            sName.Locked = True

            'Coloca foco no campo do contacto
            sContact.Focus()

        Else
            ' The client table is closed first because the following sx_ calls must act on the
            ' config table.
            sx_Close()
            'repoe numero
            DranovikX.XUse(Dranovik1.fPCFCNF, "RW")
            sx_GoTop()
            Dim mKey = sx_GetString("R_QUOTNUM")
            Dim mKeyValue = CInt(Mid(mKey, 4, 5))
            Dim mPrefix = Mid(mKey, 1, 3)
            ' Subtracting 2 from the same padding trick steps the counter back by one. For
            ' example, 42 gives 100041, which becomes "00041". This only happens while the counter
            ' still holds Dranovik1.mNumber.
            Dim mSufix = Mid(100001 + mKeyValue - 2, 2, 5)
            Dim mValue = mPrefix & mSufix
            ' The counter is stepped back only while it still equals this form's number. If
            ' another session has already taken a later number, the counter is left alone so that
            ' number is not handed out twice.
            If Trim(mKey) = Trim(Dranovik1.mNumber) Then
                sx_PutString("R_QUOTNUM", mValue)
                sx_Commit()
            End If
            sx_Close()
            MsgBox("Erro: não encontra cliente!", MsgBoxStyle.Critical)
            Dispose()
        End If

    End Function

    ''' <summary>
    ''' Writes the quote header as a new fPCFORC record with status "A" and the form's values. It
    ''' then saves the notes, logs the start of the quote, and opens the item list as a modal dialog
    ''' while this form stays hidden.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim mNotes1, mNotes2, mNotes3

        mNotes1 = Mid(sNotes.Text, 1, 50)
        mNotes2 = Mid(sNotes.Text, 51, 50)
        mNotes3 = Mid(sNotes.Text, 101, 50)

        DranovikX.XUse(Dranovik1.fPCFORC, "RW")
        ' The blank record is appended and locked by its record number before any field is
        ' written, and it is unlocked only after the commit.
        sx_AppendBlank()
        sx_Rlock(sx_RecNo)
        sx_PutString("K_CLIENT", Dranovik1.mCliCode)
        sx_PutString("K_NAME", Dranovik1.mCliName)
        sx_PutString("K_ORCAM", Dranovik1.mNumber)
        sx_PutDateString("K_ORC_DT", sDate.Text)
        sx_PutDateString("K_PEDE_DT", sPedido.Text)
        sx_PutString("K_STATUS", "A")
        sx_PutDateString("K_STAT_DT", Today)
        sx_PutDouble("K_VALID", sValid.Text)
        sx_PutDouble("K_PRAZOENT", sPrazoEnt.Text)
        sx_PutString("K_CONTACT", sContact.Text)
        sx_PutString("K_EMAIL", LCase(sEmail.Text))
        sx_PutString("K_PHONE", LCase(sEmail.Text))
        sx_PutString("K_FAX", LCase(sEmail.Text))
        sx_PutDouble("K_DAYS_PP", sPrazo.Text)
        sx_PutString("K_VEND", sVend.EditText)
        sx_PutString("K_OPER", Dranovik1.mOperID)
        sx_PutString("K_DEPT", sDept.EditText)
        sx_PutString("K_OBRA", sObra.EditText)
        sx_PutString("K_REF", sRef.Text)
        sx_PutString("K_COMM_1", sObs1.Text)
        sx_PutString("K_COMM_2", sObs2.Text)
        sx_PutString("K_COMM_3", sObs3.Text)
        sx_PutDouble("K_CAMBIO", sCambio.Text)
        sx_PutString("K_MOEDA", sMoeda.EditText)
        ' The tax code "C" and a rounding of 2 are the same for every new header.
        sx_PutString("K_TAXA", "C")
        sx_PutDouble("K_ROUND", 2)
        sx_PutString("K_ADDR_1", sAddr1.Text)
        sx_PutString("K_ADDR_2", sAddr2.Text)
        sx_PutString("K_CITY", sCity.Text)
        sx_PutString("K_POSTAL", sPostal.Text)
        sx_PutString("K_PTL_NM", sPtlNm.Text)
        sx_PutString("K_COUNTRY", sCountry.Text)
        sx_PutString("K_PHONE", sPhone.Text)
        sx_PutString("K_FAX", sFax.Text)
        sx_PutString("K_MOVEL", sMovel.Text)
        sx_PutString("K_SIN", sSin.Text)

        ' The new record number is stored in Dranovik1.mOrcRec and mPointer1. It is read before
        ' sx_Close, while the header table is still the current one.
        Dranovik1.mOrcRec = sx_RecNo
        sx_Commit()
        sx_Unlock(sx_RecNo())
        Dranovik1.mPointer1 = sx_RecNo()
        sx_Close()

        'grava notas
        DranovikX.xSaveNotes("O", Dranovik1.mNumber, Trim(sNotes.Text))

        'Regista "log"
        Dranovik3.xLog("INICIADO", "ORÇAMENTO", Dranovik1.mNumber, Dranovik1.mCliCode, "", "", "")
        ' Hide, rather than Dispose, keeps this form alive while PCFK23_ListItems runs as a modal
        ' dialog. The quote number and client stay in Dranovik1.
        Hide()
        ' chamada do programa
        Dim OListItems As New PCFK23_ListItems
        OListItems.ShowDialog()

    End Sub

    ''' <summary>
    ''' Closing without saving gives back the reserved number, using the same step-back and guard as
    ''' the client-not-found branch of xLoadData, and then disposes the form.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        'recupera numero
        DranovikX.XUse(Dranovik1.fPCFCNF, "RW")
        sx_GoTop()
        Dim mKey = sx_GetString("R_QUOTNUM")
        Dim mKeyValue = CInt(Mid(mKey, 4, 5))
        Dim mPrefix = Mid(mKey, 1, 3)
        Dim mSufix = Mid(100001 + mKeyValue - 2, 2, 5)
        Dim mValue = mPrefix & mSufix
        If Trim(mKey) = Trim(Dranovik1.mNumber) Then
            sx_PutString("R_QUOTNUM", mValue)
            sx_Commit()
        End If
        sx_Close()
        Dispose()
    End Sub

    ''' <summary>
    ''' Attaches help texts to the input controls through one ToolTip instance. The three
    ''' observation fields share the same text.
    ''' </summary>
    Function xSetTooltips() As Object
        Dim ToolTip1 As New ToolTip

        Dim mToolTip1
        Dim mToolTipText1 = "O nome do Cliente"
        Dim mToolTipText2 = "Data do Orçamento"
        Dim mToolTipText3 = "Dias de validade do Orçamento (a partir da data do Orçamento)"
        Dim mToolTipText4 = "Dias previstos para a entrega do material"
        Dim mToolTipText5 = "A n/referência"
        Dim mToolTipText6 = "EUR, USD, etc."
        Dim mToolTipText7 = "Para moedas diferentes de EUR entrar aqui o câmbio em relação ao EUR"
        Dim mToolTipText8 = "Prazo de Pagamento"
        Dim mToolTipText9 = "Código de Vendedor"
        Dim mToolTipText10 = "Código de Departamento (se aplicável)"
        Dim mToolTipText11 = "Código da Obra (se aplicável)"
        Dim mToolTipText12 = "Observações para serem impressas no Orçamento"
        Dim mToolTipText13 = "Notas diversas (para uso interno). Faça clique com o botão direito para um menu de opções"

        'tooltip
        ToolTip1.SetToolTip(sCompany, mToolTipText1)
        ToolTip1.SetToolTip(sContact, mToolTip1)
        ToolTip1.SetToolTip(sDate, mToolTipText2)
        ToolTip1.SetToolTip(sValid, mToolTipText3)
        ToolTip1.SetToolTip(sPrazoEnt, mToolTipText4)
        ToolTip1.SetToolTip(sRef, mToolTipText5)
        ToolTip1.SetToolTip(sMoeda, mToolTipText6)
        ToolTip1.SetToolTip(sCambio, mToolTipText7)
        ToolTip1.SetToolTip(sPrazo, mToolTipText8)
        ToolTip1.SetToolTip(sVend, mToolTipText9)
        ToolTip1.SetToolTip(sDept, mToolTipText10)
        ToolTip1.SetToolTip(sObra, mToolTipText11)
        ToolTip1.SetToolTip(sObs1, mToolTipText12)
        ToolTip1.SetToolTip(sObs2, mToolTipText12)
        ToolTip1.SetToolTip(sObs3, mToolTipText12)
        ToolTip1.SetToolTip(sNotes, mToolTipText13)

    End Function

    Private Sub sValid_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sValid.Change
        Dim mData = sDate.Text
        ' A date starting with a blank, or the empty mask, is skipped so that DateValue is never
        ' called on an empty date; so is a day count that is not a number.
        If Mid(mData, 1, 1) = " " Or mData = "__/__/____" Or Not IsNumeric(sValid.Text) Then

        Else
            ' Int drops any fraction of the day count, so 15.7 adds 15 days.
            sValidDt.Text = DateAdd(DateInterval.Day, Int(sValid.Text), DateValue(sDate.Text))
        End If
    End Sub

    ''' <summary>
    ''' Does the same as sValid_Change for the delivery date, with the same guard against a blank
    ''' date or a day count that is not a number.
    ''' </summary>
    Private Sub sPrazoEnt_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sPrazoEnt.Change
        Dim mData = sDate.Text
        If Mid(mData, 1, 1) = " " Or mData = "__/__/____" Or Not IsNumeric(sPrazoEnt.Text) Then

        Else
            sPrazoEntDt.Text = DateAdd(DateInterval.Day, Int(sPrazoEnt.Text), DateValue(sDate.Text))
        End If
    End Sub

    ''' <summary>
    ''' Opens the client record form as a modal dialog; this form passes nothing to it directly.
    ''' </summary>
    Private Sub btnCliObs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCliObs.Click
        Dim OFicha As New NORVALIA_Ficha
        OFicha.ShowDialog()
    End Sub
End Class
