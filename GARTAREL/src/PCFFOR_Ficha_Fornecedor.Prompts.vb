' Gives the supplier record form its captions in one of three languages, and lets its buttons open
' other forms. It also handles keyboard navigation and shows the supplier's address on Google Maps
' inside an embedded browser. Every button that opens another form hides this form first and then
' shows the new one modally. While the new form is open, this form still exists but is not
' visible. The account button also sets mTipoConta to "F" before creating its form. The map button
' builds a search query from the address fields and loads it into WebBrowser1.
Partial Public Class PCFFOR_Ficha_Fornecedor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each branch sets captions on the same set of controls, so calling this again with another
    ''' code replaces every caption. Any value other than "p", "e" or "s" falls through all branches
    ''' and leaves the current captions in place.
    ''' </summary>
    Public Function set_prompts(ByVal mLang As String)
        If mLang = "p" Then
            Me.Text = "Lasernet 2000 - Ficha de Fornecedor"
            Me.btnSave.Text = "Salva"
            Me.btnEdita.Text = "Edita"
            Me.btnPrint.Text = "Imprime"
            Me.btnCRec.Text = "C/Pagar"
            Me.btnFact.Text = "Faturas"
            Me.btnReturn.Text = "Retorna"
            ' Tabs are addressed by position, so the tab control must have at least two tabs, or
            ' indexing throws.
            Me.UltraTabControl1.Tabs(0).Text = "Ficha do Fornecedor"
            Me.UltraTabControl1.Tabs(1).Text = "Contactos"
            Me.lCli.Text = "Códº de Fornecedor"
            Me.lName.Text = "Nome do Fornecedor"
            Me.lCont.Text = "Contacto"
            Me.lVAT.Text = "Nº de Contribuinte"
            Me.lEnd.Text = "Endereço"
            Me.lLoc.Text = "Localidade"
            Me.lPost.Text = "Código Postal"
            Me.lCountry.Text = "País"
            Me.lPhone.Text = "Telefone"
            Me.lFax.Text = "Fax"
            Me.lEmail.Text = "Email"
            Me.lDate.Text = "Data"
            Me.lTip.Text = "Tipo"
            Me.lClass.Text = "Classe"
            Me.lReg.Text = "Região"
            Me.lLevel.Text = "Nível"
            Me.lGroup.Text = "Grupo"
            Me.lAcct.Text = "Conta"
            Me.lVend.Text = "Vendedor"
            Me.lPrazo.Text = "Prazo de Pagamento"
            Me.lMeth.Text = "Metodo de Pagamento"
            Me.lDesct.Text = "Desconto Global"
            Me.lMovel1.Text = "Telemóvel"
            ' The Contacts tab holds four identical contact blocks, numbered 1 to 4 in the control
            ' names. Each block gets the same five captions.
            Me.lDept1.Text = "Departamento"
            Me.lNome1.Text = "Nome"
            Me.lemail1.Text = "Email"
            Me.lTel1.Text = "Telefone"
            Me.lMovel2.Text = "Telemóvel"
            Me.lDept2.Text = "Departamento"
            Me.lNome2.Text = "Nome"
            Me.lEmail2.Text = "Email"
            Me.lTel2.Text = "Telefone"
            Me.lMovel3.Text = "Telemóvel"
            Me.lDept3.Text = "Departamento"
            Me.lNome3.Text = "Nome"
            Me.lEmail3.Text = "Email"
            Me.lTel3.Text = "Telefone"
            Me.lMovel4.Text = "Telemóvel"
            Me.lDept4.Text = "Departamento"
            Me.lNome4.Text = "Nome"
            Me.lEmail4.Text = "Email"
            Me.lTel4.Text = "Telefone"
        ElseIf mLang = "e" Then
            Me.Text = "Lasernet 2000 - Supplier Details"
            Me.btnSave.Text = "Save"
            Me.btnEdita.Text = "Edit"
            Me.btnPrint.Text = "Print"
            Me.btnCRec.Text = "A/Rec"
            Me.btnFact.Text = "Invoices"
            Me.btnReturn.Text = "Return"
            Me.UltraTabControl1.Tabs(0).Text = "Supplier Details"
            Me.UltraTabControl1.Tabs(1).Text = "Contacts"
            Me.lCli.Text = "Supplier Code"
            Me.lName.Text = "Supplier Name"
            Me.lCont.Text = "Contact"
            Me.lVAT.Text = "VAT Number"
            Me.lEnd.Text = "Street"
            Me.lLoc.Text = "City"
            Me.lPost.Text = "Postal Code"
            Me.lCountry.Text = "Country"
            Me.lPhone.Text = "Phone"
            Me.lFax.Text = "Fax"
            Me.lEmail.Text = "Email"
            Me.lDate.Text = "Date"
            Me.lTip.Text = "Type"
            Me.lClass.Text = "Class"
            Me.lReg.Text = "Region"
            Me.lLevel.Text = "Level"
            Me.lGroup.Text = "Group"
            Me.lAcct.Text = "Account"
            Me.lVend.Text = "Salesperson"
            Me.lPrazo.Text = "Payment Períod"
            Me.lMeth.Text = "Payment Method"
            Me.lDesct.Text = "Global Discount"
            Me.lMovel1.Text = "Mobile"
            Me.lDept1.Text = "Departament"
            Me.lNome1.Text = "Name"
            Me.lemail1.Text = "Email"
            Me.lTel1.Text = "Phone"
            Me.lMovel2.Text = "Mobile"
            Me.lDept2.Text = "Departament"
            Me.lNome2.Text = "Name"
            Me.lEmail2.Text = "Email"
            Me.lTel2.Text = "Phone"
            Me.lMovel3.Text = "Mobile"
            Me.lDept3.Text = "Departament"
            Me.lNome3.Text = "Name"
            Me.lEmail3.Text = "Email"
            Me.lTel3.Text = "Phone"
            Me.lMovel4.Text = "Mobile"
            Me.lDept4.Text = "Departament"
            Me.lNome4.Text = "Name"
            Me.lEmail4.Text = "Email"
            Me.lTel4.Text = "Phone"
        ElseIf mLang = "s" Then
            Me.Text = "Lasernet 2000 - Ficha de Fornecedor"
            Me.btnSave.Text = "Salva"
            Me.btnEdita.Text = "Edita"
            Me.btnPrint.Text = "Imprime"
            Me.btnCRec.Text = "C/Pagar"
            Me.btnFact.Text = "Faturas"
            Me.btnReturn.Text = "Retorna"
            Me.UltraTabControl1.Tabs(0).Text = "Ficha de Fornecedor"
            Me.UltraTabControl1.Tabs(1).Text = "Contactos"
            Me.lCli.Text = "Codigo de Provedor"
            Me.lName.Text = "Nombre de Provedor"
            Me.lCont.Text = "Contacto"
            Me.lVAT.Text = "Nº de Contribuyente"
            Me.lEnd.Text = "Endereço"
            Me.lLoc.Text = "Localidade"
            Me.lPost.Text = "Código Postal"
            Me.lCountry.Text = "País"
            Me.lPhone.Text = "Telefono"
            Me.lFax.Text = "Fax"
            Me.lEmail.Text = "Email"
            Me.lDate.Text = "Fecha"
            Me.lTip.Text = "Tipo"
            Me.lClass.Text = "Classe"
            Me.lReg.Text = "Region"
            Me.lLevel.Text = "Nível"
            Me.lGroup.Text = "Grupo"
            Me.lAcct.Text = "Cuenta"
            Me.lVend.Text = "Vendedor"
            Me.lPrazo.Text = "Plazo de Pago"
            Me.lMeth.Text = "Metodo de Pago"
            Me.lDesct.Text = "Discuento Global"
            Me.lMovel1.Text = "Telemóvel"
            Me.lDept1.Text = "Departamento"
            Me.lNome1.Text = "Nome"
            Me.lemail1.Text = "Email"
            Me.lTel1.Text = "Telefone"
            Me.lMovel2.Text = "Telemóvel"
            Me.lDept2.Text = "Departamento"
            Me.lNome2.Text = "Nome"
            Me.lEmail2.Text = "Email"
            Me.lTel2.Text = "Telefone"
            Me.lMovel3.Text = "Telemóvel"
            Me.lDept3.Text = "Departamento"
            Me.lNome3.Text = "Nome"
            Me.lEmail3.Text = "Email"
            Me.lTel3.Text = "Telefone"
            Me.lMovel4.Text = "Telemóvel"
            Me.lDept4.Text = "Departamento"
            Me.lNome4.Text = "Nome"
            Me.lEmail4.Text = "Email"
            Me.lTel4.Text = "Telefone"
        End If
    End Function

    Private Sub btnFact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFact.Click
        ' ShowDialog blocks this handler until the opened form closes. Nothing in this handler
        ' makes this form visible again afterwards.
        Me.Hide()
        Dim NextwForm As New PCFFOR_Faturas
        NextwForm.ShowDialog()
    End Sub

    Private Sub btnCRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCRec.Click
        Me.Hide()
        ' The value is set before the account form is created and shown, so that form sees "F"
        ' from the moment it is constructed.
        mTipoConta = "F"
        Dim NextwForm As New PCFFOR_Conta_Corrente
        NextwForm.ShowDialog()

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' This message stays in Portuguese whatever language set_prompts was given.
        MsgBox("Imprime ainda não está implementado")
    End Sub

    Private Sub btnTxn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTxn.Click
        Me.Hide()
        Dim NextwForm As New PCFFOR_Transacções
        NextwForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Escape disposes the form, which closes it. Return and Down arrow send a Tab keystroke to
    ''' move focus to the next control. Up arrow sends Shift+Tab ("+" is the SendKeys Shift prefix)
    ''' to move focus back. Each case exits at once, so only one action runs per key.
    ''' </summary>
    Private Sub PCFFOR_Ficha_Fornecedor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
            Exit Sub

        End If
        ' Return counts as "next field" here, so pressing Enter moves focus instead of triggering
        ' any default button.
        If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
            Exit Sub
        End If
        If e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
            Exit Sub
        End If
    End Sub


    Private Sub btnEnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnc.Click
        Me.Hide()
        Dim NextwForm As New PCFFOR_Encomendas
        NextwForm.ShowDialog()
    End Sub

    Private Sub btnMapa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMapa.Click
        ' Each non-empty address part is trimmed, percent-escaped, and appended after the query
        ' prefix. Street, city and postal code are each followed by ",+"; the country is appended
        ' with no separator. Example: street "Rua Nova 5", city "Porto", empty postal code,
        ' country "Portugal" gives the query Rua+Nova+5,+Porto,+Portugal.
        Dim sb As New System.Text.StringBuilder()

        'Here we get the address to search for. It gets appended to the sb variable
        sb.Append("http://maps.google.com/maps?q=")
        Dim sSearchAddress1 As Object
        Dim sSearchAddress2 As Object
        Dim sSearchAddress3 As Object
        Dim sSearchAddress4 As Object


        ' The emptiness test uses the untrimmed text, so a field holding only spaces still passes
        ' the test. After trimming, it adds an empty part followed by ",+".
        If sAddr1.Text <> String.Empty Then
            ' Spaces are turned into "+"; other characters with meaning in a URL are escaped.
            sSearchAddress1 = System.Uri.EscapeDataString(Trim(sAddr1.Text)).Replace("%20", "+")
            sb.Append(sSearchAddress1 + "," & "+")
        End If

        If sCity.Text <> String.Empty Then
            sSearchAddress2 = System.Uri.EscapeDataString(Trim(sCity.Text)).Replace("%20", "+")
            sb.Append(sSearchAddress2 + "," & "+")
        End If

        If sPtlNm.Text <> String.Empty Then
            sSearchAddress3 = System.Uri.EscapeDataString(Trim(sPtlNm.Text)).Replace("%20", "+")
            sb.Append(sSearchAddress3 + "," & "+")
        End If

        If sCountry.Text <> String.Empty Then
            sSearchAddress4 = System.Uri.EscapeDataString(Trim(sCountry.Text)).Replace("%20", "+")
            ' The country goes last, with no trailing separator. If the country is empty, the
            ' query ends with the ",+" left by the previous part.
            sb.Append(sSearchAddress4)
        End If

        'Next we Navigate WebBrowser1 
        Dim sUrl As Object = sb.ToString
        ' The map loads in the WebBrowser1 control on this form, not in a separate browser.
        WebBrowser1.Navigate(sUrl)

    End Sub

End Class
