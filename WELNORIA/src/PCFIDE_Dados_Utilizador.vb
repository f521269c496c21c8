' Edits the user's company settings, which are held in two tables: the first has country, company
' names, tax number, addresses, phones, capital and registrations, and the second has only the
' contact. The sx_ calls take no table argument, so they act on whichever table XUSE opened last.
' For that reason each table is opened, used and closed before the next one is opened. On load,
' both tables are opened shared and copied into the form. On save, the country and licence are
' checked before each table is reopened read-write and written.
Imports Apollo.ApolloAPI

Public Class PCFIDE_Dados_Utilizador

    ''' <summary>
    ''' These hold the values the licence check needs, plus the contact, between loading and saving.
    ''' </summary>
    Dim mUCountry As String
    Dim mUCompany As String
    Dim mUSigla As String
    Dim mUContrib As String
    Dim mUContact As String

    Private Sub PCFIDE_Dados_Utilizador_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DranovikX.XUSE(Dranovik1.fPCFCNF, "SHARE")

        mUCountry = sx_GetString("R_COUNTRY")
        mUCompany = sx_GetString("R_COMPANY1")
        mUSigla = sx_GetString("R_SIGLA")
        mUContrib = sx_GetString("R_CONTRIB")

        sCompany1.Text = mUCompany
        sCompany2.Text = sx_GetString("R_COMPANY2")
        sSigla.Text = mUSigla
        sContrib.Text = mUContrib
        ' mUContact has not been read yet at this point, so the contact is filled again after the
        ' second table is opened.
        sContact.Text = mUContact
        sAddr1.Text = sx_GetString("R_ADDR_1")
        sAddr2.Text = sx_GetString("R_ADDR_2")
        sAddr3.Text = sx_GetString("R_ADDR_3")
        sPhones.Text = sx_GetString("R_PHONES")
        sTelex.Text = sx_GetString("R_TELEX")
        sFax.Text = sx_GetString("R_FAX")
        ' The capital is stored as a number and is converted implicitly to text for display.
        sCapital.Text = sx_GetDouble("R_CAPITAL")
        scapMoe.Text = sx_GetString("R_CAP_MOE")
        sReg1.Text = sx_GetString("R_REG_1")
        sReg2.Text = sx_GetString("R_REG_2")

        sx_Close()

        DranovikX.XUSE(Dranovik1.fPCFCNF2, "SHARE")

        mUContact = sx_GetString("R_CONTACT")
        sContact.Text = mUContact

        sx_Close()

        sCountry.AllHeaderCaptions = "País/Região"
        sCountry.MaxVisible = 4

        sCountry.AddRow()
        sCountry.ItemText(0, 0) = "POR"
        sCountry.ItemText(0, 1) = "Portugal Continental"

        sCountry.AddRow()
        sCountry.ItemText(1, 0) = "MAD"
        sCountry.ItemText(1, 1) = "Portugal Madeira"

        sCountry.AddRow()
        sCountry.ItemText(2, 0) = "SPA"
        sCountry.ItemText(2, 1) = "Espanha"

        sCountry.AddRow()
        sCountry.ItemText(3, 0) = "ANG"
        sCountry.ItemText(3, 1) = "Angola"
        ' This is set after the four rows exist, so the stored code appears as the current choice.
        sCountry.EditText = mUCountry

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        ' Disposing the form discards any edits without writing to either table.
        Me.Dispose()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        mUCountry = sCountry.EditText
        mUContrib = Trim(sContrib.Text)
        mUSigla = Trim(sSigla.Text)
        mUCompany = Trim(sCompany1.Text)

        ' Any text outside the four codes listed in Load is rejected before any table is touched.
        If mUCountry <> "POR" And mUCountry <> "MAD" And mUCountry <> "SPA" And mUCountry <> "ANG" Then
            MsgBox("País/Região tem de ser POR, MAD, SPA ou ANG", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The licence check receives the trimmed values, while the writes below store the text
        ' boxes as they are.
        If DranovikX.xVerifyUser(mUContrib, mUCountry, mUCompany, mUSigla) = False Then
            MsgBox("Empresa não licenciada - por favor contacte a Beldavel, Lda.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' The conversion throws on empty or non-numeric text, so it is done before the record lock.
        Dim CAPITAL As Double = sCapital.Text
        DranovikX.XUSE(Dranovik1.fPCFCNF, "RW")

        sx_GoTop()
        ' The first record is locked before the fields are written and committed.
        sx_Rlock(sx_RecNo())
        ' Only the first three characters are kept, which matches the length of the codes.
        sx_PutString("R_COUNTRY", Mid(sCountry.EditText, 1, 3))
        sx_PutString("R_COMPANY1", sCompany1.Text)
        sx_PutString("R_COMPANY2", sCompany2.Text)
        sx_PutString("R_SIGLA", sSigla.Text)
        sx_PutString("R_CONTRIB", sContrib.Text)
        sx_PutString("R_ADDR_1", sAddr1.Text)
        sx_PutString("R_ADDR_2", sAddr2.Text)
        sx_PutString("R_ADDR_3", sAddr3.Text)
        sx_PutString("R_PHONES", sPhones.Text)
        sx_PutString("R_TELEX", sTelex.Text)
        sx_PutString("R_FAX", sFax.Text)
        sx_PutDouble("R_CAPITAL", CAPITAL)
        sx_PutString("R_CAP_MOE", scapMoe.Text)
        sx_PutString("R_REG_1", sReg1.Text)
        sx_PutString("R_REG_2", sReg2.Text)
        sx_Commit()
        sx_Close()

        DranovikX.XUSE(Dranovik1.fPCFCNF2, "RW")

        sx_GoTop()
        sx_Rlock(sx_RecNo())
        sx_PutString("R_CONTACT", sContact.Text)
        sx_Commit()
        sx_Close()

        ' The chosen country is also copied into mUserCountry, which is not one of this form's own
        ' fields.
        mUserCountry = sCountry.EditText
        MsgBox("Dados do Utilizador foram actualizados", MsgBoxStyle.Information)

    End Sub

End Class
