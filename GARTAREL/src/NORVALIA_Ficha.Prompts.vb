' Validates and saves the client record form, sets its captions by language, and handles its
' navigation, print and map buttons. btnSave_Click gathers every validation message into mMsg and
' checks a Portuguese tax number with a weighted modulo-11 checksum. Only if all checks pass does
' it write each box to the record at mPointerP2, between sx_Rlock and sx_Commit, then save the
' notes if they changed. mPointerP2 is also the record that btnPrint_Click loads before printing.
' Several buttons dispose this form and then open another one modally, and btnMapa_Click builds a
' Google Maps query URL and shows it in WebBrowser1.
Imports Apollo.ApolloAPI
Imports Apollo.ApolloDefs
Imports System.Text

Partial Public Class NORVALIA_Ficha
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks run first and add their messages to mMsg. Nothing is written unless mMsg is still
    ''' empty at the check below. The tax-number failures instead leave at once, with focus on
    ''' sSin and nothing saved.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' mMsg is cleared on each click so that only this attempt's failures are shown, all joined
        ' by vbCrLf.
        mMsg = ""
        If Len(Trim(sCliNm.Text)) = 0 Then mMsg = mMsg & "Nome do Cliente tem de ser entrado" & vbCrLf
        If Len(Trim(sCountry.Text)) = 0 Then mMsg = mMsg & "País tem de ser entrado" & vbCrLf
        ' Or evaluates both sides, so both payment-term boxes are tested. IsNumeric is False for
        ' empty text, so neither box may be left blank.
        If Not IsNumeric(sPrazo.Text) Or Not IsNumeric(sPrazo2.Text) Then mMsg = mMsg & "Prazo tem de ser numérico" & vbCrLf
        ' The variables after mVAT have no As clause, so they are Object and the arithmetic below
        ' is late-bound.
        Dim mVAT As String, d1, d2, d3, d4, d5, d6, d7, d8, d9, calc, check, remainder
        ' mVAT is trimmed here, so the later Trim calls on it change nothing.
        mVAT = Trim(sSin.Text)
        ' The tax-number checks apply only when the trimmed country is PORTUGAL. For any other
        ' country, sSin is saved as typed.
        If Trim(sCountry.Text) = "PORTUGAL" Then
            ' An empty number is accepted; any other length than 9 only adds a message and does
            ' not leave.
            If Len(Trim(mVAT)) > 0 And Len(Trim(mVAT)) <> 9 Then mMsg = mMsg & "Nº de Contribuinte tem de ser espaços ou ter 9 caracteres" & vbCrLf
            ' Because mVAT is already trimmed, this catches inner spaces only. A 9-character value
            ' with a space also fails the Like test below.
            If InStr(Trim(mVAT), Space(1)) > 0 Then mMsg = mMsg & "O Número de Contribuinte não pode conter espaços" & vbCrLf
            ' The checksum only runs on 9 characters, and only on digits: any other character is refused.
            If Len(Trim(mVAT)) = 9 Then
                ' Each # in Like matches one digit. The message box shows mMsg, so any earlier
                ' messages from this click appear with this one.
                If Not (mVAT Like "#########") Then mMsg = mMsg & "Número de Contribuinte inválido" : MsgBox(mMsg) : sSin.Focus() : Exit Sub
                d1 = Val(Mid(mVAT, 1, 1))
                d2 = Val(Mid(mVAT, 2, 1))     ' Weights are 9 to 2
                d3 = Val(Mid(mVAT, 3, 1))
                d4 = Val(Mid(mVAT, 4, 1))
                d5 = Val(Mid(mVAT, 5, 1))
                d6 = Val(Mid(mVAT, 6, 1))
                d7 = Val(Mid(mVAT, 7, 1))
                d8 = Val(Mid(mVAT, 8, 1))
                d9 = Val(Mid(mVAT, 9, 1))        ' digit 9 is the check digit
                ' Worked example for "123456789": 1*9 + 2*8 + 3*7 + 4*6 + 5*5 + 6*4 + 7*3 + 8*2 =
                ' 156.
                calc = (d1 * 9) + (d2 * 8) + (d3 * 7) + (d4 * 6) + (d5 * 5) + (d6 * 4) + (d7 * 3) + (d8 * 2) ' adds all weigthed figures
                remainder = Int(calc / 11)    ' then does a modulo 11 against the calculated value
                ' Int of the quotient times 11, taken from calc, gives calc mod 11. For 156,
                ' Int(14.18) is 14, and 156 - 154 leaves check 2.
                check = calc - (remainder * 11)   ' if 1 or 0 check digit should be zero, else it should be 11 minus check
                ' In the example, check is 2, so d9 must be 11 - 2 = 9, and "123456789" passes. A
                ' check of 0 or 1 would give 11 or 10, which are not single digits, so 0 is
                ' required instead.
                If check = 0 Or check = 1 Then       ' if check is 0 or 1 then d9 must be 0
                    If Not d9 = 0 Then
                        mMsg = mMsg & "Número de Contribuinte inválido" : MsgBox(mMsg) : sSin.Focus() : Exit Sub
                    End If
                ElseIf Not d9 = (11 - check) Then
                    mMsg = mMsg & "Número de Contribuinte inválido" : MsgBox(mMsg) : sSin.Focus() : Exit Sub
                End If
            End If
        End If
        ' mMsg is empty only when no check above added a message.
        If Len(Trim(mMsg)) = 0 Then
            ' The write sequence keeps this order: XUSE, then sx_Go to mPointerP2, then sx_Rlock
            ' on the number that sx_RecNo returns, then the puts, then sx_Commit, sx_Unlock and
            ' sx_Close.
            XUSE(fNORVALIA, "RW")
            sx_Go(mPointerP2) : sx_Rlock(sx_RecNo())
            ' The header's contact, e-mail and phone and the first contact's name, e-mail and phone
            ' are the same fields. A first-contact box that differs from the stored value is copied
            ' into the header's box, else the header's into it, so a change made in either is stored.
            If Trim(sNome1.Text) <> Trim(sx_GetString("C_CONTACT")) Then sContact.Text = sNome1.Text Else sNome1.Text = sContact.Text
            ' The e-mail is stored in C_PHONE3, so the stored e-mail is compared against that
            ' field.
            If Trim(sEmail1.Text) <> Trim(sx_GetString("C_PHONE3")) Then sEmail.Text = sEmail1.Text Else sEmail1.Text = sEmail.Text
            If Trim(sPhone1.Text) <> Trim(sx_GetString("C_PHONE1")) Then sPhone.Text = sPhone1.Text Else sPhone1.Text = sPhone.Text
            sx_PutString("C_NAME", sCliNm.Text)
            sx_PutString("C_CONTACT", sContact.Text)
            sx_PutString("C_SIN", sSin.Text)
            sx_PutString("C_ADDR_1", sAddr1.Text)
            sx_PutString("C_ADDR_2", sAddr2.Text)
            sx_PutString("C_CITY", sCity.Text)
            sx_PutString("C_POSTAL", sPostal.Text)
            sx_PutString("C_PTL_NM", sPtlNm.Text)
            sx_PutString("C_COUNTRY", sCountry.Text)
            sx_PutString("C_PHONE1", sPhone.Text)
            sx_PutString("C_PHONE2", sFax.Text)
            sx_PutString("C_PHONE3", sEmail.Text)
            ' Only CheckedIndex 0 stores "A". Any other index, including none checked, stores "X".
            If sStatus.CheckedIndex = 0 Then sx_PutString("C_STATUS", "A") Else sx_PutString("C_STATUS", "X")
            sx_PutDateString("C_ADDED", sEntryDt.Text)
            sx_PutString("C_TYPE", sType.EditText)
            sx_PutString("C_CLASS", sClass.Text)
            sx_PutString("C_REGION", sRegion.EditText)
            sx_PutString("C_DPT", sDept.EditText)
            sx_PutString("C_NIVEL", sNivel.Text)
            sx_PutString("C_GRUPO", sGrupo.Text)
            sx_PutString("C_CCNUM", sConta.Text)
            sx_PutString("C_VEND", sVend.EditText)
            sx_PutInteger("C_DAYS_PP", sPrazo.Text)
            sx_PutInteger("C_DAYS_PP2", sPrazo2.Text)
            sx_PutString("C_METHOD", sMethod.EditText)
            sx_PutDouble("C_DESCT_PP", sDesct.Text)
            sx_PutDouble("C_PLAFOND", sPlafond.Text)
            sx_PutDouble("C_PLAF_INT", sPlafInt.Text)
            sx_PutString("C_WARN", sObs.Text)

            ' C_CONTACT, C_PHONE3 and C_PHONE1 were already put above from sContact, sEmail and
            ' sPhone. The first contact on the contacts tab puts them again with the same values,
            ' made equal before the puts.
            sx_PutString("C_CONTACT", sNome1.Text)
            sx_PutString("C_PHONE3", sEmail1.Text)
            ' C_DEPT takes the first contact's department and is a separate field from C_DPT,
            ' which was filled from sDept.
            sx_PutString("C_DEPT", sDept1.Text)
            sx_PutString("C_PHONE1", sPhone1.Text)
            sx_PutString("C_PHONE4", sMobile1.Text)

            ' Contacts on the contacts tab are shifted by one: box set 2 goes to the fields ending
            ' in 1, set 3 to those ending in 2, and set 4 to those ending in 3.
            sx_PutString("C_CONTACT1", sNome2.Text)
            sx_PutString("C_EMAIL1", sEmail2.Text)
            sx_PutString("C_DEPT1", sDept2.Text)
            sx_PutString("C_TEL1", sPhone2.Text)
            sx_PutString("C_TELMOV1", sMobile2.Text)

            sx_PutString("C_CONTACT2", sNome3.Text)
            sx_PutString("C_EMAIL2", sEmail3.Text)
            sx_PutString("C_DEPT2", sDept3.Text)
            sx_PutString("C_TEL2", sPhone3.Text)
            sx_PutString("C_TELMOV2", sMobile3.Text)

            sx_PutString("C_CONTACT3", sNome4.Text)
            sx_PutString("C_EMAIL3", sEmail4.Text)
            sx_PutString("C_DEPT3", sDept4.Text)
            sx_PutString("C_TEL3", sPhone4.Text)
            sx_PutString("C_TELMOV3", sMobile4.Text)

            ' The commit runs while the record is still under sx_Rlock, and the unlock and close
            ' follow it.
            sx_Commit()
            sx_Unlock(sx_RecNo()) : sx_Close()

            ' Notes are saved only when their trimmed text differs from mOrigNotes, the text last
            ' loaded or saved, so an unchanged note causes no write.
            If Not Trim(sNotes.Text) = mOrigNotes Then xSaveNotes("C", zCliCode, Trim(sNotes.Text)) : mOrigNotes = Trim(sNotes.Text)
            ' After a save, Edit is shown and Save is hidden, so Save is not available again until
            ' code shows it.
            xProtect()
            btnEdita.Visible = True
            btnSave.Visible = False
        Else
            ' On failure nothing is opened or written, and all collected messages appear in one
            ' box.
            MsgBox(mMsg)
        End If
    End Sub

    ''' <summary>
    ''' Fills the window title, buttons, both tab captions and the labels in one language. Code "p"
    ''' gives Portuguese, "e" English and "s" Spanish. Any other code changes nothing, and no return
    ''' value is set.
    ''' </summary>
    Function set_prompts(mLang As String)
        If mLang = "p" Then
            Me.Text = "Dranovik 2000 - Ficha de Cliente"     ' Window Title
            btnSave.Text = "Salva"
            btnEdita.Text = "Edita"
            btnPrint.Text = "Imprime"
            btnCRec.Text = "C/Rec"
            btnFact.Text = "Faturas"
            btnGen.Text = "Genérico"
            btnReturn.Text = "Retorna"

            UltraTabControl1.Tabs(0).Text = "Ficha do Cliente"
            UltraTabControl1.Tabs(1).Text = "Contactos"

            lCli.Text = "Código de Cliente"
            lName.Text = "Nome do Cliente"
            lCont.Text = "Contacto"
            lVAT.Text = "Nº de Contribuinte"
            lEnd.Text = "Endereço"
            lLoc.Text = "Localidade"
            lPost.Text = "Código Postal"
            lCountry.Text = "País"
            lPhone.Text = "Telefone"
            lFax.Text = "Fax"
            lEmail.Text = "Email"
            lDate.Text = "Data"
            lTip.Text = "Tipo"
            lClass.Text = "Classe"
            lReg.Text = "Região"
            lLevel.Text = "Nível"
            lGroup.Text = "Grupo"
            lAcct.Text = "Conta"
            lVend.Text = "Vendedor"
            lPrazo.Text = "Prazo de Pagamento"
            lMeth.Text = "Metodo de Pagamento"
            lDesct.Text = "Desconto Global"

            lMovel2.Text = "Telemóvel"
            lDept2.Text = "Departamento"
            lNome2.Text = "Nome"
            lEmail2.Text = "Email"
            lTel2.Text = "Telefone"

            lMovel3.Text = "Telemóvel"
            lDept3.Text = "Departamento"
            lNome3.Text = "Nome"
            lEmail3.Text = "Email"
            lTel3.Text = "Telefone"

            lMovel4.Text = "Telemóvel"
            lDept4.Text = "Departamento"
            lNome4.Text = "Nome"
            lEmail4.Text = "Email"
            lTel4.Text = "Telefone"

        ElseIf mLang = "e" Then
            Me.Text = "Dranovik 2000 - Client Detaisl"     ' Window Title
            btnSave.Text = "Save"
            btnEdita.Text = "Edit"
            btnPrint.Text = "Print"
            btnCRec.Text = "A/Rec"
            btnFact.Text = "Invoices"
            btnGen.Text = "Info"
            btnReturn.Text = "Return"

            UltraTabControl1.Tabs(0).Text = "Client Details"
            UltraTabControl1.Tabs(1).Text = "Contacts"

            lCli.Text = "Client Code"
            lName.Text = "Client Name"
            lCont.Text = "Contact"
            lVAT.Text = "VAT Number"
            lEnd.Text = "Street"
            lLoc.Text = "City"
            lPost.Text = "Postal Code"
            lCountry.Text = "Country"
            lPhone.Text = "Phone"
            lFax.Text = "Fax"
            lEmail.Text = "Email"
            lDate.Text = "Date"
            lTip.Text = "Type"
            lClass.Text = "Class"
            lReg.Text = "Region"
            lLevel.Text = "Level"
            lGroup.Text = "Group"
            lAcct.Text = "Account"
            lVend.Text = "Salesperson"
            lPrazo.Text = "Payment Períod"
            lMeth.Text = "Payment Method"
            lDesct.Text = "Global Discount"

            lMovel2.Text = "Mobile"
            lDept2.Text = "Departament"
            lNome2.Text = "Name"
            lEmail2.Text = "Email"
            lTel2.Text = "Phone"

            lMovel3.Text = "Mobile"
            lDept3.Text = "Departament"
            lNome3.Text = "Name"
            lEmail3.Text = "Email"
            lTel3.Text = "Phone"

            lMovel4.Text = "Mobile"
            lDept4.Text = "Departament"
            lNome4.Text = "Name"
            lEmail4.Text = "Email"
            lTel4.Text = "Phone"

        ElseIf mLang = "s" Then
            Me.Text = "Dranovik 2000 - Ficha de Cliente"     ' Window Title
            btnSave.Text = "Salva"
            btnEdita.Text = "Edita"
            btnPrint.Text = "Imprime"
            btnCRec.Text = "C/Recibir"
            btnFact.Text = "Faturas"
            btnGen.Text = "Genérico"
            btnReturn.Text = "Retorna"

            UltraTabControl1.Tabs(0).Text = "Ficha de Cliente"
            UltraTabControl1.Tabs(1).Text = "Contactos"

            lCli.Text = "Codigo de Cliente"
            lName.Text = "Nombre eo Cliente"
            lCont.Text = "Contacto"
            lVAT.Text = "Nº de Contribuyente"
            lEnd.Text = "Endereço"
            lLoc.Text = "Localidade"
            lPost.Text = "Código Postal"
            lCountry.Text = "País"
            lPhone.Text = "Telefono"
            lFax.Text = "Fax"
            lEmail.Text = "Email"
            lDate.Text = "Fecha"
            lTip.Text = "Tipo"
            lClass.Text = "Classe"
            lReg.Text = "Region"
            lLevel.Text = "Nível"
            lGroup.Text = "Grupo"
            lAcct.Text = "Cuenta"
            lVend.Text = "Vendedor"
            lPrazo.Text = "Plazo de Pago"
            lMeth.Text = "Metodo de Pago"
            lDesct.Text = "Discuento Global"

            lMovel2.Text = "Telemóvel"
            lDept2.Text = "Departamento"
            lNome2.Text = "Nome"
            lEmail2.Text = "Email"
            lTel2.Text = "Telefone"

            lMovel3.Text = "Telemóvel"
            lDept3.Text = "Departamento"
            lNome3.Text = "Nome"
            lEmail3.Text = "Email"
            lTel3.Text = "Telefone"

            lMovel4.Text = "Telemóvel"
            lDept4.Text = "Departamento"
            lNome4.Text = "Nome"
            lEmail4.Text = "Email"
            lTel4.Text = "Telefone"
        End If
    End Function

    Private Sub btnGen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGen.Click
        ' This form is disposed before the next one opens, so closing NORVALIA_Generic_Info does
        ' not return to this form. The same pattern is used for invoices and the current account.
        Me.Dispose()
        Dim fCli_Config As New NORVALIA_Generic_Info
        fCli_Config.ShowDialog()
    End Sub

    Private Sub btnFact_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFact.Click
        Me.Dispose()
        Dim fFatura As New PCFFCT_Faturas_de_Cliente
        fFatura.ShowDialog()
    End Sub

    Private Sub btnCRec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCRec.Click
        Me.Dispose()
        Dim fCCRec As New NORVALIA_Conta_Corrente
        fCCRec.ShowDialog()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' xLoadClientData runs first on the record at mPointerP2. The separate figures are
        ' computed next, xCalcTotais after them, and xPrintFichaCli prints last.
        xLoadClientData(mPointerP2)
        xCalcLetras()
        xReceivables()
        xInvoiced()
        xComprasUltAno()
        xGuiasPendentes()
        xPendingOrders()
        xCalcTotais()
        xPrintFichaCli()
    End Sub

    Private Sub btnTxn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTxn.Click
        ' This button only shows a message and opens nothing.
        MsgBox("Lista de artigos adquiridos pelo Cliente ainda não está implementado")
    End Sub

    Private Sub NORVALIA_Ficha_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape disposes the form without saving.
        If e.KeyCode = Keys.Escape Then
            Me.Dispose() : Exit Sub
        ElseIf e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            ' Enter and Down arrow move focus to the next control by sending Tab.
            SendKeys.Send("{TAB}") : Exit Sub
        ElseIf e.KeyCode = Keys.Up Then
            ' In SendKeys, "+" means Shift, so Up arrow moves focus back to the previous control.
            SendKeys.Send("+{TAB}") : Exit Sub
        End If
    End Sub

    Private Sub btnOrc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOrc.Click
        ' mCallFrom is set to "C" before ShowDialog, so the value is already in place while the
        ' quotes form runs.
        mCallFrom = "C"
        Dim fNORVALIA_Orçamentos As New NORVALIA_Orçamentos : fNORVALIA_Orçamentos.ShowDialog()
    End Sub

    Private Sub UltraTabControl1_SelectedTabChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles UltraTabControl1.SelectedTabChanged
        ' Focus goes to sNome2 whichever tab has been selected.
        sNome2.Focus()
    End Sub

    Private Sub btnMapa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMapa.Click
        Dim sql As New StringBuilder
        ' The StringBuilder holds a URL, and each address part that is not empty is appended after
        ' q=.
        sql.Append("http://maps.google.com/maps?q=")
        If sAddr1.Text <> String.Empty Then
            ' Each part is trimmed and percent-escaped, then %20 is turned into "+". The test
            ' compares the untrimmed text, so a box holding only spaces still adds ",+".
            Dim address As String = System.Uri.EscapeDataString(Trim(sAddr1.Text)).Replace("%20", "+")
            sql.Append(address + "," + "+")
        End If

        If sCity.Text <> String.Empty Then
            Dim city As String = System.Uri.EscapeDataString(Trim(sCity.Text)).Replace("%20", "+")
            sql.Append(city + "," + "+")
        End If

        If sPtlNm.Text <> String.Empty Then
            ' The place name in sPtlNm is used here, not the postal code in sPostal.
            Dim postal As String = System.Uri.EscapeDataString(Trim(sPtlNm.Text)).Replace("%20", "+")
            sql.Append(postal + "," + "+")
        End If

        If sCountry.Text <> String.Empty Then
            Dim country As String = System.Uri.EscapeDataString(Trim(sCountry.Text)).Replace("%20", "+")
            ' The country is appended with no trailing separator. For example, an address "X Y"
            ' and country "Z" give q=X+Y,+Z, and an empty country leaves the URL ending in ",+".
            sql.Append(country)
        End If
        Dim final As String = sql.ToString
        ' The map page opens inside WebBrowser1 on this form.
        WebBrowser1.Navigate(final)
    End Sub

End Class
