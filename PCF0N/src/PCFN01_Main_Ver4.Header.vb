' Builds the header block of an audit XML file. It reads company data from the first record of two
' configuration tables, takes the fiscal period and company ID from form controls, and writes each
' value as a child element through the caller's XmlTextWriter. Each table is opened, read at its
' top record and closed before the next one is opened. Some address parts and the tax number are
' also kept in form-level fields.
Imports Microsoft.VisualBasic  
Imports Microsoft.VisualBasic.FileIO
Imports C1.C1Excel
Imports System.Data.SqlClient
Imports System.Xml
Imports Microsoft.SqlServer
Imports Apollo.ApolloAPI

Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes only child elements, so the writer must already be inside the parent element the
    ''' caller opened. The function always returns True and has no failure path of its own.
    ''' </summary>
    Function xCreateHeaderFile(xml1 As XmlTextWriter, mAno As String) As Object

        ' Only the first record is read. The shared form fields mUContrib, mOurAddr, mOurCity and
        ' mOurPostal are filled here, so they keep their values after this call.
        Call xSAFT_USE(fPCFCNF, "SHARE")
        sx_GoTop()


        Dim mIdx As String = Trim(sx_GetString("R_REG_1")) + " " + Trim(sx_GetString("R_REG_2"))
        mUContrib = Trim(sx_GetString("R_CONTRIB"))
        Dim mCountry = Trim(sx_GetString("R_COUNTRY"))
        Dim mCompany = Trim(sx_GetString("R_COMPANY1")) + " " + Trim(sx_GetString("R_COMPANY2"))
        If Len(Trim(mCompany)) > 100 Then mCompany = Mid(mCompany, 1, 100)
        Dim mSigla = Trim(sx_GetString("R_SIGLA"))
        Dim mAddr1 = Trim(sx_GetString("R_ADDR_1")) + " " + Trim(sx_GetString("R_ADDR_2"))
        mOurAddr = mAddr1
        Dim mAddr2 = Trim(sx_GetString("R_ADDR_3"))
        ' mOurCity takes R_ADDR_3 here, before mAddr2 is replaced by R_CITY from the second table.
        mOurCity = mAddr2
        mOurPostal = Trim(sx_GetString("R_ADDR_2"))
        Dim mPais = "PT"
        Dim mPhones = Trim(sx_GetString("R_PHONES"))
        Dim mEmail = Trim(sx_GetString("R_EMAIL"))
        Dim mFax = Trim(sx_GetString("R_FAX"))
        Call sx_Close()

        Call xSAFT_USE(fPCFCNF2, "SHARE")
        sx_GoTop()

        ' The city from the second table replaces R_ADDR_3 for the written address, but mOurCity
        ' is not updated.
        mAddr2 = Trim(sx_GetString("R_CITY"))
        Dim mPostal = Trim(sx_GetString("R_POSTAL"))
        Dim mWebSite = Trim(sx_GetString("R_WEBSITE"))
        Dim mSaftId = Trim(sx_GetString("R_SAFTID"))

        Call sx_Close()


        xml1.WriteStartElement("AuditFileVersion")
        xml1.WriteString("1.04_01")
        xml1.WriteEndElement()

        xml1.WriteStartElement("CompanyID")
        ' The on-screen value replaces the R_SAFTID read from the table.
        mSaftId = sSaftId.Text
        xml1.WriteString(Trim(mSaftId))
        xml1.WriteEndElement()

        xml1.WriteStartElement("TaxRegistrationNumber")
        xml1.WriteString(mUContrib)
        xml1.WriteEndElement()

        xml1.WriteStartElement("TaxAccountingBasis")
        xml1.WriteString("F")
        xml1.WriteEndElement()

        xml1.WriteStartElement("CompanyName")
        xml1.WriteString(Mid(mCompany, 1, 100))
        xml1.WriteEndElement()

        xml1.WriteStartElement("BusinessName")
        xml1.WriteString(Mid(mSigla, 1, 60))
        xml1.WriteEndElement()

        xml1.WriteStartElement("CompanyAddress")
        ' The address sub-elements come from GravaAddressDetails between this start and end pair.
        Call GravaAddressDetails(xml1, mAddr1, mAddr2, mPostal, mPais)
        xml1.WriteEndElement()

        xml1.WriteStartElement("FiscalYear")
        xml1.WriteString(mAno)
        xml1.WriteEndElement()

        xml1.WriteStartElement("StartDate")
        ' The period dates come from the date pickers, independent of the mAno year passed in.
        Dim mDate1 = Format(sDt1.Value, "yyyy-MM-dd")
        xml1.WriteString(mDate1)
        xml1.WriteEndElement()

        xml1.WriteStartElement("EndDate")
        Dim mDate2 = Format(sDt2.Value, "yyyy-MM-dd")
        xml1.WriteString(mDate2)
        xml1.WriteEndElement()

        xml1.WriteStartElement("CurrencyCode")
        xml1.WriteString("EUR")
        xml1.WriteEndElement()

        xml1.WriteStartElement("DateCreated")
        ' The creation date is the date on which the file is generated, not the end of the period.
        xml1.WriteString(Format(Date.Today, "yyyy-MM-dd"))
        xml1.WriteEndElement()

        xml1.WriteStartElement("TaxEntity")
        xml1.WriteString("Global")
        xml1.WriteEndElement()

        ' mRalneDor picks the tax ID and certificate here and the ProductID below, so both branches
        ' must be changed together.
        If mRalneDor = True Then
            xml1.WriteStartElement("ProductCompanyTaxID")
            xml1.WriteString("770007503") 'hard coded
            xml1.WriteEndElement()

            xml1.WriteStartElement("SoftwareCertificateNumber")
            xml1.WriteString("1834") 'hard coded
            xml1.WriteEndElement()

        Else
            xml1.WriteStartElement("ProductCompanyTaxID")
            xml1.WriteString("502012595") 'hard coded
            xml1.WriteEndElement()

            xml1.WriteStartElement("SoftwareCertificateNumber")
            xml1.WriteString("539") 'hard coded
            xml1.WriteEndElement()


        End If

        xml1.WriteStartElement("ProductID")
        If mRalneDor = True Then
            xml1.WriteString("RobotNet/RalneDor")
        Else
            xml1.WriteString("Lasernet/Beldavel")
        End If
        xml1.WriteEndElement()

        xml1.WriteStartElement("ProductVersion")
        xml1.WriteString(mSAFTVersion)
        xml1.WriteEndElement()

        xml1.WriteStartElement("Telephone")
        ' Keeps the first nine characters, then trims them. For example, "21 555 0000 ext 3"
        ' becomes "21 555 00". The Telephone and Fax elements are written even when the value is
        ' empty.
        xml1.WriteString(Trim(Mid(mPhones, 1, 9)))
        xml1.WriteEndElement()

        xml1.WriteStartElement("Fax")
        xml1.WriteString(Trim(Mid(mFax, 1, 9)))
        xml1.WriteEndElement()

        ' Email and Website are left out entirely when blank, unlike Telephone and Fax.
        If Len(Trim(mEmail)) > 0 Then
            xml1.WriteStartElement("Email")
            xml1.WriteString(Trim(mEmail))
            xml1.WriteEndElement()
        End If

        If Len(Trim(mWebSite)) > 0 Then
            xml1.WriteStartElement("Website")
            xml1.WriteString(Trim(mWebSite))
            xml1.WriteEndElement()
        End If


        Return True

    End Function

End Class
