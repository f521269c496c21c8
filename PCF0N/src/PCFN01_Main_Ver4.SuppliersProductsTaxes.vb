' Exports supplier and product records from two data files, plus a fixed tax table, as XML
' elements named after the SAF-T (PT) master-file layout. Each function writes into an
' XmlTextWriter supplied by the caller, starting at the writer's current position. The two record
' functions follow the same loop. They open a file through PCF0N.SAFT1.xSAFT_USE, walk it in index
' order, yield to the UI every ten records and stop early when PCF0N.SAFT2.mStop is True. Both use
' the shared counter PCF0N.SAFT2.i and the form's btnCancel.
Imports Apollo.ApolloAPI

Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one Supplier element per record of PCF0N.SAFT2.fPCFFOR and no enclosing element, so
    ''' the caller must open the parent. It returns True when the file is exhausted. On a stop it
    ''' leaves without assigning a result, so the caller receives Nothing.
    ''' </summary>
    Function xCreateSupplierFile(ByVal xml1 As System.Xml.XmlTextWriter)
        Dim mT As Object
        Dim mCompanyTaxID As Object
        Dim mSAFTPTSupplierTempID As Object
        Dim mSAFTPTSupplierDescription As Object
        Dim mEnderecoFactura As Object
        Dim mCity As Object
        Dim mPostalCode As Object
        Dim mCountry As Object
        Dim mContact As Object
        Dim mTelefone As Object
        Dim mFax As Object
        Dim mEMail As Object

        ' The file is opened with "SHARE" access, and the order of tag PCFFOR1 is set before
        ' moving to the top, so suppliers come out in that index order.
        PCF0N.SAFT1.xSAFT_USE(PCF0N.SAFT2.fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_GoTop()
        ' PCF0N.SAFT2.i is shared with the product loop, so it is reset here to restart the
        ' every-tenth-record yield.
        PCF0N.SAFT2.i = 0
        Do While sx_Eof() = 0
            ' The check runs before the increment, so DoEvents runs on records 1, 11, 21 and so
            ' on, letting the form's handlers run while the loop is busy.
            If PCF0N.SAFT2.i Mod 10 = 0 Then
                Application.DoEvents()
            End If
            PCF0N.SAFT2.i = PCF0N.SAFT2.i + 1
            ' On a stop, every open area is closed with sx_CloseAll rather than sx_Close, a
            ' message goes to xWriterBox and the cancel button is hidden. The XML written so far
            ' is left with its elements open.
            If PCF0N.SAFT2.mStop = True Then
                sx_CloseAll()
                mT = "***** Interrompido pelo Operador"
                xWriterBox(mT)
                btnCancel.Visible = False
                Exit Function
            End If
            ' The tax ID is kept untrimmed here and trimmed only when it is tested and written
            ' below.
            mCompanyTaxID = sx_GetString("F_SIN")
            mSAFTPTSupplierTempID = Trim(sx_GetString("F_SUPPLIER"))
            mSAFTPTSupplierDescription = Trim(sx_GetString("F_NAME"))
            mContact = Trim(sx_GetString("F_CONTACT"))
            mTelefone = Trim(sx_GetString("F_PHONE1"))
            mFax = Trim(sx_GetString("F_PHONE2"))
            ' The Email element is filled from the F_PHONE3 field.
            mEMail = Trim(sx_GetString("F_PHONE3"))
            ' Both address lines are always joined with a space, so "Rua A" with an empty second
            ' line gives "Rua A " with a trailing space.
            mEnderecoFactura = Trim(sx_GetString("F_ADDR_1")) & " " & Trim(sx_GetString("F_ADDR_2"))
            mCity = Trim(sx_GetString("F_CITY"))
            Dim mRTabela As Object
            mRTabela = sx_GetString("F_PTL_NM")

            ' F_PTL_NM takes priority over F_CITY whenever it is non-blank. City "Lisboa" with
            ' F_PTL_NM "1000 LISBOA" gives "1000 LISBOA". City "Lisboa" with a blank F_PTL_NM
            ' keeps "Lisboa". When both are blank, the value is "Desconhecido". The first branch
            ' stores F_PTL_NM untrimmed.
            If Trim(mCity) = "" And Trim(mRTabela) <> "" Then
                mCity = sx_GetString("F_PTL_NM")
            ElseIf Trim(mCity) <> "" And Trim(mRTabela) = "" Then
                mCity = mCity
            ElseIf Trim(mCity) <> "" And Trim(mRTabela) <> "" Then
                mCity = Trim(mRTabela)
            Else
                mCity = "Desconhecido"
            End If
            mPostalCode = Trim(sx_GetString("F_POSTAL"))
            mCountry = Trim(sx_GetString("F_COUNTRY"))

            ' Child elements are written in a fixed sequence, and moving any of them changes the
            ' output layout.
            xml1.WriteStartElement("Supplier")

            xml1.WriteStartElement("SupplierID")
            xml1.WriteString((mSAFTPTSupplierTempID))
            xml1.WriteEndElement()
            ' AccountID is always the constant "Desconhecido", whatever the record holds.
            xml1.WriteStartElement("AccountID")
            xml1.WriteString("Desconhecido")

            xml1.WriteEndElement()
            xml1.WriteStartElement("SupplierTaxID")
            ' A blank or all-space tax ID is written as "0", so the SupplierTaxID element is never
            ' empty.
            If Len(Trim(mCompanyTaxID)) > 0 Then
                xml1.WriteString(Trim(mCompanyTaxID))
            Else
                xml1.WriteString("0")
            End If
            xml1.WriteEndElement()
            xml1.WriteStartElement("CompanyName")
            xml1.WriteString(mSAFTPTSupplierDescription)
            xml1.WriteEndElement()
            ' Contact, Telephone, Fax and Email are left out entirely when blank after trimming,
            ' unlike the mandatory elements above.
            If Len(Trim(mContact)) > 0 Then
                xml1.WriteStartElement("Contact")
                xml1.WriteString(Trim(mContact))
                xml1.WriteEndElement()
            End If

            '    Morada de facturação
            xml1.WriteStartElement("BillingAddress")
            ' The billing address and the ship-from address receive the same four values, so both
            ' blocks come out identical.
            GravaAddressDetails(xml1, mEnderecoFactura, mCity, mPostalCode, mCountry)
            xml1.WriteEndElement()


            '    Morada de Expedição
            xml1.WriteStartElement("ShipFromAddress")
            GravaAddressDetails(xml1, mEnderecoFactura, mCity, mPostalCode, mCountry)
            xml1.WriteEndElement()

            If Len(Trim(mTelefone)) > 0 Then
                xml1.WriteStartElement("Telephone")
                xml1.WriteString((mTelefone))
                xml1.WriteEndElement()
            End If

            If Len(Trim(mFax)) > 0 Then
                xml1.WriteStartElement("Fax")
                xml1.WriteString((mFax))
                xml1.WriteEndElement()
            End If

            If Len(Trim(mEMail)) > 0 Then
                xml1.WriteStartElement("Email")
                xml1.WriteString((mEMail))
                xml1.WriteEndElement()
            End If

            '    Obrigatório para ficheiros relativos a documentos que constituam autofacturação
            xml1.WriteStartElement("SelfBillingIndicator")
            ' SelfBillingIndicator is always "0" for every supplier.
            xml1.WriteString("0")
            xml1.WriteEndElement()
            ' This closes the Supplier element opened at the start of the iteration.
            xml1.WriteEndElement()
            ' The loop advances one record here, and the loop ends when sx_Eof returns nonzero.
            sx_Skip(1)
        Loop
        ' Only the normal path reaches sx_Close and the True result.
        sx_Close()
        xCreateSupplierFile = True
    End Function

    ''' <summary>
    ''' Writes one Product element per record of PCF0N.SAFT2.fPCFPRO, in the order of tag PCFPRO1.
    ''' It uses the same yield, stop and return rules as the supplier export.
    ''' </summary>
    Function xCreateProductFile(ByVal xml1 As System.Xml.XmlTextWriter)
        Dim mT As Object
        Dim mProductCode As Object
        Dim mProductDescription As Object
        Dim mUno As Object
        Dim mProductArtigo As Object
        Dim mProductGroup As Object

        ' This reopens the shared work area, which the supplier export closed when it finished.
        PCF0N.SAFT1.xSAFT_USE(PCF0N.SAFT2.fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_GoTop()
        PCF0N.SAFT2.i = 0
        Do While sx_Eof() = 0
            If PCF0N.SAFT2.i Mod 10 = 0 Then
                Application.DoEvents()
            End If
            PCF0N.SAFT2.i = PCF0N.SAFT2.i + 1
            If PCF0N.SAFT2.mStop = True Then
                sx_CloseAll()
                mT = "***** Interrompido pelo Operador"
                xWriterBox(mT)
                btnCancel.Visible = False
                Exit Function
            End If
            mProductCode = Trim(sx_GetString("P_PRODUCT"))
            mProductDescription = Trim(sx_GetString("P_NAME"))
            ' P_BARRAS is read only as the preferred ProductNumberCode.
            mUno = Trim(sx_GetString("P_BARRAS"))
            ' P_MATSER is compared untrimmed below, so a value with surrounding spaces falls into
            ' the default branch.
            mProductArtigo = sx_GetString("P_MATSER")
            ' Mid takes at most the first two characters, so "11234" gives "11", "7" gives "7" and
            ' an empty code gives "".
            mProductGroup = Mid(mProductCode, 1, 2)

            xml1.WriteStartElement("Product")
            ' Only "O" and "S" pass through unchanged. "M", "P" and any other value, blank
            ' included, are written as "P".
            xml1.WriteStartElement("ProductType")

            '    Os tipos de Produto são:
            '    P – Produto
            '    S – Serviço
            '    O – Outros
            '    I – Imposto, contribuição ou taxa, para a Segurança Social, ou retenções na
            '    fonte que estejam a ser geridos como produtos
            If mProductArtigo = "O" Then
                xml1.WriteString("O")
            ElseIf mProductArtigo = "S" Then
                xml1.WriteString("S")
            ElseIf mProductArtigo = "M" Then
                xml1.WriteString("P")
            ElseIf mProductArtigo = "P" Then
                xml1.WriteString("P")
            Else
                xml1.WriteString("P")
            End If
            xml1.WriteEndElement()
            xml1.WriteStartElement("ProductCode")
            xml1.WriteString(Trim(mProductCode))
            xml1.WriteEndElement()
            xml1.WriteStartElement("ProductGroup")
            xml1.WriteString(mProductGroup) ' Pode ser mudado se os códigos de Artigos seguirem um Grupo.
            ' Ex: 11234 - Cabos
            ' <ProductGroup>11</ProductGroup>
            xml1.WriteEndElement()
            xml1.WriteStartElement("ProductDescription")
            xml1.WriteString(Trim(mProductDescription))
            xml1.WriteEndElement()
            xml1.WriteStartElement("ProductNumberCode")
            ' The trimmed barcode is used when present, and otherwise the product code is repeated
            ' here.
            If Len(Trim(mUno)) > 0 Then
                xml1.WriteString(Trim(mUno))
            Else
                xml1.WriteString(Trim(mProductCode))
            End If
            xml1.WriteEndElement()
            ' This closes the Product element. The skip below then moves to the next record.
            xml1.WriteEndElement()

            sx_Skip(1)
        Loop
        sx_Close()
        xCreateProductFile = True

    End Function

    ''' <summary>
    ''' Writes a constant TaxTable with eight IVA entries for region PT, without reading any data
    ''' file. Entries sharing a TaxCode are told apart only by Description and TaxPercentage: NOR
    ''' carries 23, 21 and 20, INT carries 13 and 12, RED carries 6 and 5, and ISE carries 0.
    ''' </summary>
    Function xCreateTaxTableFile(ByVal xml1 As System.Xml.XmlTextWriter)

        ' Unlike the record exports, this function opens and closes its own wrapper element.
        xml1.WriteStartElement("TaxTable")

        xml1.WriteStartElement("TaxTableEntry")
        xml1.WriteStartElement("TaxType")
        xml1.WriteString("IVA")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxCountryRegion")
        xml1.WriteString("PT")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxCode")
        xml1.WriteString("NOR")
        xml1.WriteEndElement()
        xml1.WriteStartElement("Description")
        xml1.WriteString("IVA 23%")
        xml1.WriteEndElement()
        ' Percentages are written as plain integer strings with no decimals or percent sign.
        xml1.WriteStartElement("TaxPercentage")
        xml1.WriteString("23")
        xml1.WriteEndElement()
        xml1.WriteEndElement()

        xml1.WriteStartElement("TaxTableEntry")
        xml1.WriteStartElement("TaxType")
        xml1.WriteString("IVA")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxCountryRegion")
        xml1.WriteString("PT")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxCode")
        xml1.WriteString("NOR")
        xml1.WriteEndElement()
        xml1.WriteStartElement("Description")
        xml1.WriteString("IVA 21%")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxPercentage")
        xml1.WriteString("21")
        xml1.WriteEndElement()
        xml1.WriteEndElement()

        xml1.WriteStartElement("TaxTableEntry")
        xml1.WriteStartElement("TaxType")
        xml1.WriteString("IVA")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxCountryRegion")
        xml1.WriteString("PT")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxCode")
        xml1.WriteString("NOR")
        xml1.WriteEndElement()
        xml1.WriteStartElement("Description")
        xml1.WriteString("IVA 20%")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxPercentage")
        xml1.WriteString("20")
        xml1.WriteEndElement()
        xml1.WriteEndElement()

        xml1.WriteStartElement("TaxTableEntry")
        xml1.WriteStartElement("TaxType")
        xml1.WriteString("IVA")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxCountryRegion")
        xml1.WriteString("PT")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxCode")
        xml1.WriteString("INT")
        xml1.WriteEndElement()
        xml1.WriteStartElement("Description")
        xml1.WriteString("IVA 13%")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxPercentage")
        xml1.WriteString("13")
        xml1.WriteEndElement()
        xml1.WriteEndElement()

        xml1.WriteStartElement("TaxTableEntry")
        xml1.WriteStartElement("TaxType")
        xml1.WriteString("IVA")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxCountryRegion")
        xml1.WriteString("PT")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxCode")
        xml1.WriteString("INT")
        xml1.WriteEndElement()
        xml1.WriteStartElement("Description")
        xml1.WriteString("IVA 12%")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxPercentage")
        xml1.WriteString("12")
        xml1.WriteEndElement()
        xml1.WriteEndElement()

        xml1.WriteStartElement("TaxTableEntry")
        xml1.WriteStartElement("TaxType")
        xml1.WriteString("IVA")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxCountryRegion")
        xml1.WriteString("PT")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxCode")
        xml1.WriteString("RED")
        xml1.WriteEndElement()
        xml1.WriteStartElement("Description")
        xml1.WriteString("IVA 6%")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxPercentage")
        xml1.WriteString("6")
        xml1.WriteEndElement()
        xml1.WriteEndElement()

        xml1.WriteStartElement("TaxTableEntry")
        xml1.WriteStartElement("TaxType")
        xml1.WriteString("IVA")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxCountryRegion")
        xml1.WriteString("PT")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxCode")
        xml1.WriteString("RED")
        xml1.WriteEndElement()
        xml1.WriteStartElement("Description")
        xml1.WriteString("IVA 5%")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxPercentage")
        xml1.WriteString("5")
        xml1.WriteEndElement()
        xml1.WriteEndElement()

        xml1.WriteStartElement("TaxTableEntry")
        xml1.WriteStartElement("TaxType")
        xml1.WriteString("IVA")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxCountryRegion")
        xml1.WriteString("PT")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxCode")
        xml1.WriteString("ISE")
        xml1.WriteEndElement()
        xml1.WriteStartElement("Description")
        xml1.WriteString("IVA 0%")
        xml1.WriteEndElement()
        xml1.WriteStartElement("TaxPercentage")
        xml1.WriteString("0")
        xml1.WriteEndElement()
        xml1.WriteEndElement()

        ' This closes TaxTable after the eighth TaxTableEntry.
        xml1.WriteEndElement()

        ' The result is always True, because this function has no stop check and no file access.
        Return True
    End Function

End Class
