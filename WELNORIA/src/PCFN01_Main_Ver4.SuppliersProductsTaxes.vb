' Writes the supplier, product and tax-table sections of an XML export through an XmlTextWriter
' that the caller supplies and keeps open. The supplier and product routines each open one table
' in shared mode and walk it in index order, writing one element per record. The tax routine needs
' no data and writes a fixed list. The caller must already have opened whatever element encloses
' these sections: the record routines write only repeated Supplier or Product elements with no
' wrapper, while the tax routine writes its own TaxTable wrapper. Both record loops check mStop
' between records; when it is set they return Nothing instead of True.
Imports PureComponents.EntrySet
Imports Apollo
Imports Apollo.ApolloAPI
Imports System.IO
Imports Infragistics.Win
Imports System
Imports System.Security.Cryptography
Imports System.EventArgs
Imports Infragistics.Win.UltraWinGrid
Imports GdPicture
Imports System.Xml
Imports Infragistics.Win.UltraWinMaskedEdit
Imports Rebex.Net
Imports Infragistics.Win.UltraWinEditors
Imports Outlook = Microsoft.Office.Interop.Outlook

Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Writes one Supplier element per supplier record. The function has no declared type, so it
    ''' returns Object: True after the whole table is written, or Nothing if the operator stops it.
    ''' </summary>
    Function xCreateSupplierFile(ByVal xml1 As XmlTextWriter)

        '// xml1 -->        File to create.

        Dim xLinha      As Object
        Dim xMensagem   As Object

        Dim xTaxID      As Object
        Dim xForID      As Object
        Dim xEmpresa    As Object
        Dim xContact    As Object
        Dim xPhone1     As Object
        Dim xPhone2     As Object
        Dim xPhone3     As Object
        Dim xAddr       As Object
        Dim xCity       As Object
        Dim xPostal     As Object
        Dim xCountry    As Object
        Dim xPortalNM   As Object

        ' Abertura de Ficheiros
        '
        SAFT1.xSAFT_USE(Dranovik1.fPCFFOR, "SHARE")

        ' Criar o Master
        '
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        ' Records are read in the order of the PCFFOR1 tag, starting at the first one; the loop
        ' ends when sx_Eof returns nonzero.
        sx_GoTop()
        xLinha = 0
        While sx_Eof() = 0

            '
            If xLinha Mod 10 = 0 Then
                ' xLinha starts at 0, so this runs on the first record and then on records 11, 21
                ' and so on. It lets queued window events run during the long loop, so the mStop
                ' test below can see a change they make.
                System.Windows.Forms.Application.DoEvents()
            End If
            xLinha = xLinha + 1

            '*** Escape
            '
            If mStop = True Then

                ' This closes every open table, not just the supplier table. It happens before the
                ' current record's element is started, so the writer is left inside whatever
                ' elements the caller had open.
                sx_CloseAll()

                ' Informar
                '
                xMensagem = "***** Interrompido pelo Operador"
                xWriterBox(xMensagem)

                ' Activar Fechar
                '
                btnCancel.Visible = False
                ' mStop is reset here, so the next export does not stop at once.
                mStop = False

                Exit Function

            End If

            ' This field is not trimmed here. It is trimmed where it is tested and written below.
            xTaxID = sx_GetString("F_SIN")
            xForID = Trim(sx_GetString("F_SUPPLIER"))
            xEmpresa = Trim(sx_GetString("F_NAME"))
            xContact = Trim(sx_GetString("F_CONTACT"))
            xPhone1 = Trim(sx_GetString("F_PHONE1"))
            xPhone2 = Trim(sx_GetString("F_PHONE2"))
            xPhone3 = Trim(sx_GetString("F_PHONE3"))
            ' If the second address line is empty, the result ends in one space. For example, "Rua
            ' A" and "" give "Rua A ".
            xAddr = Trim(sx_GetString("F_ADDR_1")) + " " + Trim(sx_GetString("F_ADDR_2"))
            xCity = Trim(sx_GetString("F_CITY"))
            xPortalNM = sx_GetString("F_PTL_NM")


            ' When the portal name is not blank, it replaces the city. A city of "Braga" with a
            ' portal name of "Porto" gives "Porto". With both fields blank, the city becomes the
            ' literal "Desconhecido", so it is never written empty.
            If Trim(xCity) = "" And Trim(xPortalNM) <> "" Then
                xCity = Trim(xPortalNM)
            ElseIf Trim(xCity) <> "" And Trim(xPortalNM) = "" Then
                xCity = xCity
            ElseIf Trim(xCity) <> "" And Trim(xPortalNM) <> "" Then
                xCity = Trim(xPortalNM)
            Else
                xCity = "Desconhecido"
            End If

            xPostal = Trim(sx_GetString("F_POSTAL"))
            xCountry = Trim(sx_GetString("F_COUNTRY"))


            xml1.WriteStartElement("Supplier")

            xml1.WriteStartElement("SupplierID")
            xml1.WriteString(xForID)
            xml1.WriteEndElement()

            xml1.WriteStartElement("AccountID")
            ' Every supplier gets this same literal account value; no field of the record is read
            ' for it.
            xml1.WriteString("Desconhecido")
            xml1.WriteEndElement()

            xml1.WriteStartElement("SupplierTaxID")
            ' A blank tax number is written as "0", so the element is always present and never
            ' empty.
            If Len(Trim(xTaxID)) > 0 Then
                xml1.WriteString(Trim(xTaxID))
            Else
                xml1.WriteString("0")
            End If

            xml1.WriteEndElement()

            xml1.WriteStartElement("CompanyName")
            xml1.WriteString(xEmpresa)
            xml1.WriteEndElement()

            ' Contact, Telephone, Fax and Email are written only when the field is not blank after
            ' trimming. The other elements are always written.
            If Len(Trim(xContact)) > 0 Then
                xml1.WriteStartElement("Contact")
                xml1.WriteString(Trim(xContact))
                xml1.WriteEndElement()
            End If

            xml1.WriteStartElement("BillingAddress")
            ' The billing and ship-from blocks get identical address values. A change to the
            ' address layout in GravaAddressDetails affects both.
            GravaAddressDetails(xml1, xAddr, xCity, xPostal, xCountry)
            xml1.WriteEndElement()

            xml1.WriteStartElement("ShipFromAddress")
            GravaAddressDetails(xml1, xAddr, xCity, xPostal, xCountry)
            xml1.WriteEndElement()

            If Len(Trim(xPhone1)) > 0 Then
                xml1.WriteStartElement("Telephone")
                xml1.WriteString(xPhone1)
                xml1.WriteEndElement()
            End If

            If Len(Trim(xPhone2)) > 0 Then
                ' The second phone field goes out as Fax and the third as Email, so these fields
                ' must hold values of those kinds.
                xml1.WriteStartElement("Fax")
                xml1.WriteString(xPhone2)
                xml1.WriteEndElement()
            End If

            If Len(Trim(xPhone3)) > 0 Then
                xml1.WriteStartElement("Email")
                xml1.WriteString(xPhone3)
                xml1.WriteEndElement()
            End If

            xml1.WriteStartElement("SelfBillingIndicator")
            xml1.WriteString("0")
            xml1.WriteEndElement()

            xml1.WriteEndElement()

            ' Avançar
            '
            sx_Skip(1)
        End While


        ' Fechar tudo
        '
        sx_Close()


        Return True

    End Function

    ''' <summary>
    ''' Writes one Product element per product record. It returns True when the whole table is
    ''' written, or Nothing when mStop interrupts it, in the same way as the supplier export.
    ''' </summary>
    Function xCreateProductFile(ByVal xml1 As XmlTextWriter)

        '// xml1 -->        File to create.

        Dim xLinha      As Object
        Dim xMensagem   As Object

        Dim xCodigo     As Object
        Dim xNome       As Object
        Dim xCodBarras  As Object


        ' Abertura de Ficheiros
        '
        SAFT1.xSAFT_USE(Dranovik1.fPCFPRO, "SHARE")

        ' Criar o Master
        '
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        ' Records are read in the order of the PCFPRO1 tag.
        sx_GoTop()
        xLinha = 0
        While sx_Eof() = 0

            '
            If xLinha Mod 10 = 0 Then
                System.Windows.Forms.Application.DoEvents()
            End If
            xLinha = xLinha + 1

            '*** Escape
            '
            If mStop = True Then

                ' An interrupted product export also closes all open tables and writes no closing
                ' elements.
                sx_CloseAll()

                ' Informar
                '
                xMensagem = "***** Interrompido pelo Operador"
                xWriterBox(xMensagem)

                ' Activar Fechar
                '
                btnCancel.Visible = False
                mStop = False

                Exit Function

            End If

            xCodigo = Trim(sx_GetString("P_PRODUCT"))
            xNome = Trim(sx_GetString("P_NAME"))
            xCodBarras = Trim(sx_GetString("P_BARRAS"))


            Dim Grupo As Object
            Dim xMastSer As Object

            xMastSer = sx_GetString("P_MATSER")
            ' The group is the first two characters of the trimmed code. Mid returns fewer
            ' characters when the code is shorter: "A" gives "A", and an empty code gives "".
            Grupo = Mid(xCodigo, 1, 2)


            xml1.WriteStartElement("Product")

            xml1.WriteStartElement("ProductType")
            'S-Bens ; O-Outros ; P-Serviços ; T-Portes 
            If xMastSer = "O" Then
                xml1.WriteString("O")
            ElseIf xMastSer = "S" Then
                xml1.WriteString("S")
            ElseIf xMastSer = "M" Then
                xml1.WriteString("P")
            ElseIf xMastSer = "P" Then
                xml1.WriteString("P")
            Else
                xml1.WriteString("P")
            End If
            xml1.WriteEndElement()

            xml1.WriteStartElement("ProductCode")
            xml1.WriteString(Trim(xCodigo))
            xml1.WriteEndElement()

            xml1.WriteStartElement("ProductGroup")
            xml1.WriteString(Grupo)
            xml1.WriteEndElement()

            xml1.WriteStartElement("ProductDescription")
            xml1.WriteString(Trim(xNome))
            xml1.WriteEndElement()

            xml1.WriteStartElement("ProductNumberCode")
            ' When there is no barcode, the product code is used instead, so this element is never
            ' empty unless the code itself is blank.
            If Len(Trim(xCodBarras)) > 0 Then
                xml1.WriteString(Trim(xCodBarras))
            Else
                xml1.WriteString(Trim(xCodigo))
            End If
            xml1.WriteEndElement()

            xml1.WriteEndElement()

            ' Avançar
            '
            sx_Skip(1)
        End While


        ' Fechar tudo
        '
        sx_Close()


        Return True

    End Function

    ''' <summary>
    ''' Writes a fixed TaxTable of eight entries, all IVA and all for PT, and always returns True.
    ''' Several entries share a code: NOR covers 23, 21 and 20; INT covers 13 and 12; RED covers 6
    ''' and 5; ISE covers 0.
    ''' </summary>
    Function xCreateTaxTableFile(ByVal xml1 As XmlTextWriter)
        Dim dtmDate As Object = CDate("1900-01-01")

        ' Unlike the two record exports, this routine opens and closes its own wrapper element.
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

        xml1.WriteStartElement("TaxPercentage")
        ' Percentages are written as whole-number strings with no decimal part, and each one
        ' matches the number in its description.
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

        ' This closes TaxTable. Each entry's own end element is written just before the next entry
        ' starts.
        xml1.WriteEndElement()

        Return True

    End Function

#End Region
End Class
