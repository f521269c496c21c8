' Validates and saves a new document header entered on this form, and handles the form's helper
' buttons for client data, delivery address and currency. Saving first collects every validation
' error in the shared field mMsg: customer name, a date not earlier than the last stored document,
' payment method and the taxpayer number with its Portuguese check digit. Only when there are no
' errors is a record appended to the fPCFFCT table and filled, committed, unlocked and closed.
' Then notes and client-side data are written, and the PCF120 form is shown. Each table block
' opens a table with XUSE, works on it through sx_ calls and closes it before the next one opens.
Imports Apollo.ApolloAPI
Imports GARTAREL.Dranovik1
Imports GARTAREL.Dranovik4
Imports GARTAREL.DranovikX

Partial Public Class pcf110
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing is written unless every check passes; on any error the method exits before the table
    ''' is opened for writing.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        Dim mDOCRec As Object
        Dim mDia As Object
        Dim mMes As Object
        Dim mSoma1 As Object
        Dim mDig1 As Object
        Dim mDig2 As Object
        Dim mDig3 As Object
        Dim mDig4 As Object
        Dim mDig5 As Object
        Dim mDig6 As Object
        Dim mDig7 As Object
        Dim mDig8 As Object
        Dim mDig9 As Object

        ' mMsg is shared, so it is cleared here so that messages from an earlier attempt do not
        ' block this save.
        mMsg = "" 'clear message field
        ' A cash document ("$") with no name stops at once, before the other checks run.
        If mDocTp = "$" And Len(Trim(sName.Text)) = 0 Then
            MsgBox("Introduza o nome do Cliente ou CONSUMIDOR FINAL", MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If

        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT1"))
        ' Moves to the last record in the PCFFCT1 order and takes its F_INV_DT as the date of the
        ' latest document.
        sx_GoBottom()
        ' Bof and Eof both true means the table is empty; "00000000" then sorts before any digit
        ' string, so any entered date passes.
        If sx_Bof() And sx_Eof() Then
            mDOCRec = "00000000"
        Else
            mDOCRec = DTOS(xx_GetDateString("F_INV_DT"))
        End If
        sx_Close()

        mInvDt = DTOS(sDate.Text)
        ' This is a string comparison of the two DTOS results, so it orders dates correctly only
        ' if those strings are fixed width with the year first.
        If mDOCRec > mInvDt Then
            mMsg = mMsg & "Data inferior ao último Documento (CORRIJA DATA)" & vbCrLf
            sDate.Enabled = True
            sDate.Focus()
        End If

        'FT
        If mDocTp = "F" And Len(Trim(sMethod.EditText)) = 0 Then
            ' Document type F must have a payment method.
            mMsg = mMsg & "Método de Pagamento tem de ser introduzido" & vbCrLf
        End If

        'verify SIN
        Dim strSin As String
        strSin = Trim(sSin.Text)

        'verify SIN for Portugal only

        If Trim(sCountry.Text) = "PORTUGAL" And Len(Trim(strSin)) > 0 And Len(Trim(strSin)) <> 9 Then
            ' The country is compared as typed here, but the checksum block below upper-cases it
            ' first, so "Portugal" skips this message yet still reaches that block.
            mMsg = mMsg & "Nº de Contribuinte tem de ter 9 caracteres" & vbCrLf
        End If

        'If lenght strSin >0 then sin can not contain Space
        If InStr("FGCDP", mDocTp) > 0 And Len(Trim(strSin)) = 0 Then
            ' For types F, G, C, D or P an empty number is an error; otherwise a number with a
            ' space inside it is an error for any type, since Trim removes only the outer spaces.
            mMsg = mMsg & "Nº de Contribuinte tem de ser preenchido" & vbCrLf
        ElseIf InStr(Trim(strSin), Space(1)) > 0 Then  'senão não pode conter brancos
            mMsg = mMsg & "Nº de Contribuinte não pode conter espaços" & vbCrLf
        End If

        ' Checks the ninth digit against the first eight with weights 9 down to 2. Example: for
        ' 12345678x the sum is 9+16+21+24+25+24+21+16=156, and 156 mod 11 = 2, so the check digit
        ' must be 11-2=9. A non-digit character gives Val 0 and counts as zero.
        If Len(Trim(strSin)) = 9 And Trim(sCountry.Text.ToUpper) = "PORTUGAL" Then
            mDig1 = Val(Mid(strSin, 1, 1))
            mDig2 = Val(Mid(strSin, 2, 1))
            mDig3 = Val(Mid(strSin, 3, 1))
            mDig4 = Val(Mid(strSin, 4, 1))
            mDig5 = Val(Mid(strSin, 5, 1))
            mDig6 = Val(Mid(strSin, 6, 1))
            mDig7 = Val(Mid(strSin, 7, 1))
            mDig8 = Val(Mid(strSin, 8, 1))
            mDig9 = Val(Mid(strSin, 9, 1))

            mSoma1 = (mDig1 * 9) + (mDig2 * 8) + (mDig3 * 7) + (mDig4 * 6) + (mDig5 * 5) + (mDig6 * 4) + (mDig7 * 3) + (mDig8 * 2)

            ' mMes holds the integer quotient by 11 and mDia the remainder, in the range 0 to 10.
            mMes = Int(mSoma1 / 11)
            mDia = mSoma1 - (mMes * 11)

            ' A remainder of 0 or 1 would give 11 or 10, which cannot be one digit, so the check
            ' digit must then be 0.
            If mDia = 0 Or mDia = 1 Then
                If mDig9 <> 0 Then
                    mMsg = mMsg & "Número de Contribuinte inválido"
                    sSin.Focus()
                End If
            Else
                If mDig9 <> (11 - mDia) Then
                    mMsg = mMsg & "Número de Contribuinte inválido"
                    sSin.Focus()
                End If
            End If
        ElseIf Trim(sCountry.Text.ToUpper) = "PORTUGAL" Then
            ' For Portugal any length other than 9, including an empty number, is reported here,
            ' so a wrong length can produce two messages.
            mMsg = mMsg & "Número de Contribuinte inválido"
            sSin.Focus()
        End If

        ' All collected errors are shown together in one box.
        If Trim(mMsg) <> "" Then
            MsgBox(mMsg, MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Euro documents always store an exchange rate of 1 in F_CAMBIO.
        If sMoeda.Text = "EUR" Then
            sCambio.Text = 1
        End If

        ' The table is reopened read/write, and the new blank record is locked before any field is
        ' filled.
        XUSE(fPCFFCT, "RW")
        sx_AppendBlank()
        sx_Rlock(sx_RecNo)

        'fill in data fields
        sx_PutString("F_TYPE", mDocTp)
        sx_PutString("F_CLIENT", mCliCode)
        sx_PutString("F_NUMBER", mNumber)
        sx_PutString("F_NAME", sName.Text)
        sx_PutString("F_ADDR_1", sAddr1.Text)
        sx_PutString("F_ADDR_2", sAddr2.Text)
        sx_PutString("F_CITY", sCity.Text)
        sx_PutString("F_POSTAL", sPostal.Text)
        sx_PutString("F_PTL_NM", sPtlNm.Text)
        sx_PutString("F_COUNTRY", sCountry.Text)
        sx_PutString("F_SIN", sSin.Text)
        sx_PutDateString("F_INV_DT", sDate.Text)
        sx_PutString("F_REF", sRef.Text)
        ' CDbl throws if the text is not numeric; by then the blank record is already appended and
        ' locked.
        sx_PutDouble("F_DAYS_PP", CDbl(sPrazo.Text))
        sx_PutString("F_METHOD", sMethod.EditText)
        sx_PutString("F_COMM_1", sComm1.Text)
        sx_PutString("F_COMM_2", sComm2.Text)
        sx_PutString("F_COMM_3", sComm3.Text)
        sx_PutString("F_MOEDA", sMoeda.EditText)
        sx_PutDouble("F_CAMBIO", CDbl(sCambio.Text))
        ' If no salesperson is chosen, the current operator code is stored instead.
        If Len(Trim(sVend.EditText)) > 0 Then
            sx_PutString("F_VEND", sVend.EditText)
        Else
            sx_PutString("F_VEND", mOper)
        End If
        sx_PutString("F_TAXA", "C")
        sx_PutDouble("F_ROUND", 2)
        sx_PutString("F_STATUS", "A")

        ' The first option of sStocks maps to "S"; any other option maps to "N".
        If sStocks.CheckedIndex = 0 Then
            sx_PutString("F_STOCK_TP", "S")
        Else
            sx_PutString("F_STOCK_TP", "N")
        End If


        sx_PutDateString("F_STAT_DT", Today.ToShortDateString)
        sx_PutString("F_STAT_HR", Now.ToLongTimeString)
        sx_PutString("F_STAT_OP", mOper)

        Dim mDias As Double
        Dim mIntDt As Date
        Dim mPrevDt As Date

        ' Int drops any fraction of the term, so 30.7 becomes 30 days, and the due date F_PREV_DT
        ' is the document date plus those days.
        mDias = Int(sPrazo.Text)
        mIntDt = CDate(sDate.Text)
        mPrevDt = DateAdd(DateInterval.Day, mDias, mIntDt)

        sx_PutDateString("F_PREV_DT", mPrevDt)

        sx_PutDouble("F_TOTLIQ", 0)

        sx_PutString("F_OPER", mOper)
        sx_PutDateString("F_DATE", Today.ToShortDateString)
        sx_PutString("F_TIME", Now.ToLongTimeString)
        sx_PutString("F_REGION", mRegion)
        sx_PutString("F_NIVEL", mNivel)

        'downpayment for P
        If mDocTp = "P" Then
            ' Type P always stores down-payment type "1", even when the amount is 0.
            sx_PutString("F_DOWN_TP", "1")
            sx_PutDouble("F_DOWN", CDbl(sDown.Text))
            sx_PutString("F_DOWN_X", sDownX.Text)
        Else
            ' Other types store type "2" only for a non-zero amount; with 0, F_DOWN_TP keeps the
            ' value left by sx_AppendBlank.
            If CDbl(sDown.Text) <> 0 Then
                sx_PutString("F_DOWN_TP", "2")
                sx_PutDouble("F_DOWN", CDbl(sDown.Text))
                sx_PutString("F_DOWN_X", sDownX.Text)
            Else
                sx_PutDouble("F_DOWN", 0)
            End If
        End If

        'fixed data for "$"
        If mDocTp = "$" Then
            ' Cash documents get a fixed payment reference.
            sx_PutString("F_CLASS", "$")
            sx_PutString("F_CC_NUM", "DINHEIRO")
        End If

        sx_PutString("F_CONDIT", "")
        sx_PutString("F_COND_NM", "")
        sx_PutString("F_ENTREGA", "")

        sx_PutDouble("F_RATE", 0)
        sx_PutString("F_DEPT", sDept.EditText)
        sx_PutDouble("F_PROFORMA", CDbl(sProforma.Text))

        sx_PutDateString("F_ENTRY_DT", Today.ToShortDateString)


        sx_PutString("F_TRANSP", sTransp.Text)
        sx_PutString("F_CARG", sLocCarga.Text)
        sx_PutDateString("F_CARG_DT", sCargDt.Text)
        sx_PutString("F_CARG_HR", sCargHr.Text)
        sx_PutString("F_DCARG", sLocDecarg.Text)
        sx_PutDateString("F_DCARG_DT", sDecargDt.Text)
        sx_PutString("F_DCARG_HR", sDCargHr.Text)
        sx_PutDouble("F_PRINT", 0)
        sx_PutString("F_CLASS", sClass.EditText)
        sx_PutString("F_GROUP", sGroup.Text)
        sx_PutString("F_TERMID", mTermId)
        sx_PutString("F_AGRUPA", "")
        sx_PutDouble("F_DIV", 0)
        sx_PutDouble("F_DIV_I", 0)


        ' Only credit notes (C) store the request reason, requester and request/resolution dates.
        If mDocTp = "C" Then ' credit note related
            sx_PutString("F_PED_MTV", sMotivo.Text)
            sx_PutString("F_PED_OPER", sPedidoPor.Text)
            sx_PutDateString("F_PED_DT", sDataPedido.Text)
            sx_PutDateString("F_RES_DT", sDataResolvido.Text)
        End If

        sx_PutString("F_LOCAL", sEntregaLocal.Text)

        ' "00" is the code that btnSede_Click sets when the main address is used, so separate
        ' delivery address fields are stored only for other locations.
        If sEntregaLocal.Text <> "00" Then
            sx_PutString("F_LADDR_1", sEntregaAddr1.Text)
            sx_PutString("F_LADDR_2", sEntregaAddr2.Text)
            sx_PutString("F_LCITY", sEntregaCity.Text)
            sx_PutString("F_LPOSTAL", sEntregaPostal.Text)
            sx_PutString("F_LPTL_NM", sEntregaPtlNm.Text)
            sx_PutString("F_LCOUNTRY", sEntregaCountry.Text)
        End If

        sx_PutDouble("F_DESCT_PP", 0)
        sx_PutDouble("F_LIM_PP", 0)
        sx_PutDouble("F_CAMBIOX", 0)


        sx_PutDouble("F_INSUR", 0)
        sx_PutDouble("F_RECVD", 0)
        sx_PutDouble("F_SUS", 0)
        sx_PutDouble("F_CASH", 0)
        sx_PutDouble("F_WEIGHT", 0)

        ' When checked, F_C_REC is "N"; otherwise it is a single space.
        If cbContasReceber.Checked Then
            sx_PutString("F_C_REC", "N")
        Else
            sx_PutString("F_C_REC", Space(1))
        End If

        ' mFctRec and mPointer1 are shared fields that keep the new record's number after the
        ' table is closed.
        mFctRec = sx_RecNo()

        sx_Commit()
        sx_Unlock(sx_RecNo)

        mPointer1 = sx_RecNo()

        sx_Close()

        ' Notes are stored apart from the header record, keyed by "F" and the document number.
        If Trim(sNotes.Text) <> "" Then
            xSaveNotes("F", mNumber, Trim(sNotes.Text))
        End If

        'If cliente geral, create client file entry

        If mCliCode = "99999999" Then
            ' For the general client code 99999999, the address and taxpayer number used on this
            ' document are appended to fPCF999 under the document number.
            XUSE(fPCF999, "RW")
            sx_AppendBlank()
            sx_Rlock(sx_RecNo)
            sx_PutString("C_NUMBER", mNumber)
            sx_PutDateString("C_DATE", sDate.Text)
            sx_PutString("C_NAME", mCliName)
            sx_PutString("C_SIN", sSin.Text)
            sx_PutString("C_ADDR_1", sAddr1.Text)
            sx_PutString("C_ADDR_2", sAddr2.Text)
            sx_PutString("C_CITY", sCity.Text)
            sx_PutString("C_POSTAL", sPostal.Text)
            sx_PutString("C_PTL_NM", sPtlNm.Text)
            sx_PutString("C_COUNTRY", sCountry.Text)
            sx_Commit()
            sx_Unlock(sx_RecNo)
            sx_Close()
        Else
            'If cliente did not have contribuinte number on file
            'if its not a NO contributing cliente update name
            If mNoContrib Then
                ' When mNoContrib is set, the client's master record in fNORVALIA gets the
                ' taxpayer number entered here.
                XUSE(fNORVALIA, "RW")
                sx_SetOrder(sx_TagArea("NORVALIA1"))
                sx_Seek(mCliCode)
                sx_Rlock(sx_RecNo)
                sx_PutString("C_SIN", sSin.Text)
                sx_Commit()
                sx_Close()
            End If
        End If

        ' PCF120 opens modally, and this form is disposed only after that dialog closes.
        Dim lnfe As New PCF120
        lnfe.ShowDialog()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Closes the form without writing anything.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Escape closes the form, Tab sends a Home keystroke, and every other key goes to xSetKey.
    ''' </summary>
    Private Sub pcf110_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        ElseIf e.KeyCode = Keys.Tab Then
            SendKeys.Send("{HOME}")
        Else
            xSetKey(e.KeyCode)
        End If
    End Sub

    ''' <summary>
    ''' Attaches one ToolTip instance to ten input controls; having no declared return type, the
    ''' function returns Nothing.
    ''' </summary>
    Public Function xSetTooltips()
        Dim tt As New ToolTip
        Dim ttDate As Object
        Dim ttRef As Object
        Dim ttPrazo As Object
        Dim ttVendedor As Object
        Dim ttClass As Object
        Dim ttMethod As Object
        Dim ttDown As Object
        Dim ttNotes As Object
        Dim ttMoeda As Object
        Dim ttCambio As Object

        ttDate = "Data da Documento"
        ttRef = "Uma referência (ex: v/Encª 1234/99)"
        ttPrazo = "Prazo de Pagamento"
        ttMethod = "Modo de Pagamento (Cheque, Letra, etc.)"
        ttVendedor = "Código de Vendedor"
        ttClass = "Classe do Documento"
        ttDown = "Desconto Global"
        ttNotes = "Notas diversas. Faça clique com o botão direito para um menu de opções"
        ttMoeda = "EUR, USD, etc."
        ttCambio = "Para moedas diferentes de EUR entrar aqui o câmbio em relação ao EUR"

        tt.SetToolTip(sDate, ttDate)
        tt.SetToolTip(sRef, ttRef)
        tt.SetToolTip(sPrazo, ttPrazo)
        tt.SetToolTip(sMethod, ttMethod)
        tt.SetToolTip(sVend, ttVendedor)
        tt.SetToolTip(sClass, ttClass)
        tt.SetToolTip(sDown, ttDown)
        tt.SetToolTip(sNotes, ttNotes)
        tt.SetToolTip(sMoeda, ttMoeda)
        tt.SetToolTip(sCambio, ttCambio)

    End Function

    ''' <summary>
    ''' For EUR the rate field and its label are hidden and the rate is forced to 1; for other
    ''' currencies they are shown so a rate can be entered.
    ''' </summary>
    Private Sub sMoeda_SelChange(ByVal sender As Object, ByVal e As EventArgs) Handles sMoeda.SelChange
        If sMoeda.EditText = "EUR" Then
            sCambio.Visible() = False
            lblCambio.Visible() = False
            sCambio.Text = 1
        Else
            sCambio.Visible() = True
            lblCambio.Visible() = True
        End If
    End Sub

    ''' <summary>
    ''' mPointerP2 is set only when the client is found; otherwise it keeps its previous value when
    ''' the client form opens.
    ''' </summary>
    Private Sub btnCliObs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCliObs.Click

        'abre o ficheiro de clientes
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mCliCode)
        If sx_Found() = True Then
            mPointerP2 = sx_RecNo()
        End If
        sx_Close()

        'Abre prog. de editar ficheiro
        Dim linfo As New NORVALIA_Ficha
        linfo.ShowDialog()
    End Sub

    'Endereço de Entrega 
    Private Sub sLocal_SelChange(ByVal sender As Object, ByVal e As EventArgs) Handles sLocal.SelChange
        ' The PCFALT1 key is the client code followed by the selected location code.
        Dim mCode
        mCode = sLocal.EditText

        XUSE(fPCFALT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFALT1"))
        sx_Seek(mCliCode & mCode)
        ' Delivery fields are copied only when the seek does not end at end of file; otherwise
        ' they keep their earlier values.
        If sx_Eof() = 0 Then
            sEntregaLocal.Text = sx_GetString("A_LOCAL")
            sEntregaAddr1.Text = sx_GetString("A_ADDR_1")
            sEntregaAddr2.Text = sx_GetString("A_ADDR_2")
            sEntregaCity.Text = sx_GetString("A_CITY")
            sEntregaPostal.Text = sx_GetString("A_POSTAL")
            sEntregaPtlNm.Text = sx_GetString("A_PTL_NM")
            sEntregaCountry.Text = sx_GetString("A_COUNTRY")
        End If
        sx_Close()
    End Sub

    ''' <summary>
    ''' Opens the client locations dialog modally.
    ''' </summary>
    Private Sub btnLocais_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLocais.Click
        Dim loc As New NORVALIA_Locais

        loc.ShowDialog()
    End Sub

    ''' <summary>
    ''' Fills the delivery fields from the main address with code "00", which btnSave_Click treats
    ''' as no separate delivery address.
    ''' </summary>
    Private Sub btnSede_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSede.Click
        sEntregaLocal.Text = "00"
        sEntregaAddr1.Text = sAddr1.Text
        sEntregaAddr2.Text = sAddr2.Text
        sEntregaCity.Text = sCity.Text
        sEntregaPostal.Text = sPostal.Text
        sEntregaPtlNm.Text = sPtlNm.Text
        sEntregaCountry.Text = sCountry.Text
    End Sub

    ''' <summary>
    ''' Writes the entered contact data back to the client's master record only if it is found. The
    ''' fax goes in C_PHONE2, the e-mail in lower case in C_PHONE3 and the mobile number in
    ''' C_PHONE4.
    ''' </summary>
    Private Sub btnSaveCli_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSaveCli.Click
        XUSE(fNORVALIA, "RW")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mCliCode)
        If sx_Found() = True Then
            sx_PutString("C_SIN", sSin.Text)
            sx_PutString("C_ADDR_1", sAddr1.Text)
            sx_PutString("C_ADDR_2", sAddr2.Text)
            sx_PutString("C_CITY", sCity.Text)
            sx_PutString("C_POSTAL", sPostal.Text)
            sx_PutString("C_PTL_NM", sPtlNm.Text)
            sx_PutString("C_COUNTRY", sCountry.Text)
            sx_PutString("C_PHONE1", sPhone.Text)
            sx_PutString("C_PHONE2", sFax.Text)
            sx_PutString("C_PHONE3", sEmail.Text.ToLower)
            sx_PutString("C_PHONE4", sMovel.Text)
            sx_Commit()
        End If
        sx_Close()
    End Sub


End Class
