' Writes the header elements of an XML audit file into a writer the caller supplies, using company
' data from two shared configuration tables. Each table is opened with xSAFT_USE, positioned on
' its first record, read field by field with sx_GetString and then closed before the next one is
' opened. The element sequence is fixed by the order of the write calls. Reading also fills the
' form-level fields mSigla, mOurAddr, mOurCity and mOurPostal for use by other code.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic.Compatibility
Imports Apollo.ApolloAPI

Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes only child elements, so the caller must open and later close the enclosing header
    ''' element. mAno goes out verbatim as FiscalYear.
    ''' </summary>
    Public Function xCreateHeaderFile(ByVal xml1 As System.Xml.XmlTextWriter, ByVal mAno As String)

        xSAFT_USE(fPCFCNF, "SHARE")
        sx_GoTop()

        Dim cEMP As String
        Dim ctst As Object

        cEMP = Trim(sx_GetString("R_REG_1")) & " " & Trim(sx_GetString("R_REG_2"))

        Dim cCONTRIB, cSIGLA, cCODE, cADDR, cDISTRIB, cLOCAL, cPOSTAL, cBPOSTAL, cCOUNTRY
        Dim cONTACTO, cTEL, cFAX, cEMAIL, cPageNet
        cCONTRIB = Trim(sx_GetString("R_CONTRIB"))
        cCOUNTRY = Trim(sx_GetString("R_COUNTRY"))
        cSIGLA = Trim(sx_GetString("R_COMPANY1")) & " " & Trim(sx_GetString("R_COMPANY2"))
        ' The test uses the trimmed length, but Mid cuts the untrimmed text. A 60-character name
        ' plus a 45-character second part gives 106 characters, and only the first 100 are kept.
        If Len(Trim(cSIGLA)) > 100 Then
            cSIGLA = Mid(cSIGLA, 1, 100)
        End If
        mSigla = Trim(sx_GetString("R_SIGLA"))
        cADDR = Trim(sx_GetString("R_ADDR_1")) & " " & Trim(sx_GetString("R_ADDR_2"))
        cDISTRIB = Trim(sx_GetString("R_ADDR_3"))
        cLOCAL = Trim(sx_GetString("R_ADDR_2"))
        ' mOurCity takes R_ADDR_3 before cDISTRIB is replaced by R_CITY below. Because of that
        ' order, the stored city can differ from the city written to CompanyAddress.
        mOurAddr = cADDR
        mOurCity = cDISTRIB
        mOurPostal = cLOCAL
        ' The country is forced to "PT", so the R_COUNTRY value read above is never written.
        cCOUNTRY = "PT"
        cTEL = Trim(sx_GetString("R_PHONES"))
        cEMAIL = Trim(sx_GetString("R_EMAIL"))
        cFAX = Trim(sx_GetString("R_FAX"))
        sx_Close()

        ' The second table supplies the city, postal code and website used in the output.
        xSAFT_USE(fPCFCNF2, "SHARE")
        sx_GoTop()

        cDISTRIB = Trim(sx_GetString("R_CITY"))
        cBPOSTAL = Trim(sx_GetString("R_POSTAL"))
        cPageNet = Trim(sx_GetString("R_WEBSITE"))
        cCODE = Trim(sx_GetString("R_SAFTID"))
        sx_Close()

        xml1.WriteStartElement("AuditFileVersion")
        xml1.WriteString("1.04_01")
        xml1.WriteEndElement()
        xml1.WriteStartElement("CompanyID")
        ' CompanyID comes from the form's sSaftId text box, replacing the value read from
        ' R_SAFTID.
        cCODE = Me.sSaftId.Text
        xml1.WriteString(Trim(cCODE))
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxRegistrationNumber")
        xml1.WriteString(cCONTRIB)
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxAccountingBasis")
        xml1.WriteString("F")
        xml1.WriteEndElement()
        xml1.WriteStartElement("CompanyName")
        xml1.WriteString(Mid(cSIGLA, 1, 100))
        xml1.WriteEndElement()
        xml1.WriteStartElement("BusinessName")
        xml1.WriteString(Mid(mSigla, 1, 60))
        xml1.WriteEndElement()
        xml1.WriteStartElement("CompanyAddress")
        ' Receives the R_CITY city and the R_POSTAL postal code, not the first table's address
        ' lines.
        GravaAddressDetails(xml1, cADDR, cDISTRIB, cBPOSTAL, cCOUNTRY)
        xml1.WriteEndElement()
        xml1.WriteStartElement("FiscalYear")
        xml1.WriteString(mAno)
        xml1.WriteEndElement()
        xml1.WriteStartElement("StartDate")
        ' Both period dates come from the form's date controls in yyyy-MM-dd form.
        ctst = Format(Me.sDt1.Value, "yyyy-MM-dd")
        xml1.WriteString(ctst)
        xml1.WriteEndElement()
        xml1.WriteStartElement("EndDate")
        ctst = Format(Me.sDt2.Value, "yyyy-MM-dd")
        xml1.WriteString(ctst)
        xml1.WriteEndElement()
        xml1.WriteStartElement("CurrencyCode")
        xml1.WriteString("EUR")
        xml1.WriteEndElement()
        xml1.WriteStartElement("DateCreated")
        ' Uses the machine's current date at the moment of generation.
        ctst = Format(Date.Today, "yyyy-MM-dd")
        xml1.WriteString(ctst)
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxEntity")
        xml1.WriteString("Global")
        xml1.WriteEndElement()

        Dim mJALVOTRO As Object

        ' Both branches write the same two elements with different fixed values, and ProductID
        ' below follows the same test.
        If mJALVOTRO = True Then

            xml1.WriteStartElement("ProductCompanyTaxID")
            xml1.WriteString("770007503")
            xml1.WriteEndElement()
            xml1.WriteStartElement("SoftwareCertificateNumber")
            xml1.WriteString("1834")
            xml1.WriteEndElement()

        Else

            xml1.WriteStartElement("ProductCompanyTaxID")
            xml1.WriteString("502012595")
            xml1.WriteEndElement()
            xml1.WriteStartElement("SoftwareCertificateNumber")
            xml1.WriteString("539")
            xml1.WriteEndElement()

        End If

        xml1.WriteStartElement("ProductID")
        If mJALVOTRO = True Then
            xml1.WriteString("JalvoTro/Robot Dreams")
        Else
            xml1.WriteString("Dranovik/Beldavel")
        End If
        xml1.WriteEndElement()
        xml1.WriteStartElement("ProductVersion")
        xml1.WriteString(mSAFTVersion)
        xml1.WriteEndElement()

        xml1.WriteStartElement("Telephone")
        ' Telephone and Fax keep at most their first 9 characters and are always written, even
        ' when empty. Email and Website are omitted when blank.
        xml1.WriteString(Trim(Mid(cTEL, 1, 9)))
        xml1.WriteEndElement()
        xml1.WriteStartElement("Fax")
        xml1.WriteString(Trim(Mid(cFAX, 1, 9)))
        xml1.WriteEndElement()
        If Len(Trim(cEMAIL)) > 0 Then
            xml1.WriteStartElement("Email")
            xml1.WriteString(Trim(cEMAIL))
            xml1.WriteEndElement()
        End If
        If Len(Trim(cPageNet)) > 0 Then
            xml1.WriteStartElement("Website")
            xml1.WriteString((Trim(cPageNet)))
            xml1.WriteEndElement()
        End If

        ' There is no failure result: errors from the writer or table calls propagate, and True is
        ' returned only on completion.
        Return True
    End Function


End Class
