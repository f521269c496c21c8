' Writes the customer section of the SAF-T XML export in three passes, through an XmlTextWriter
' that the caller supplies. The first pass emits one Customer element per record of the customer
' table. The second emits a fixed final-consumer customer. The third emits one Customer per
' distinct client code found on qualifying sale documents dated within sDt1 to sDt2. For that
' third pass, xCreateF0000CVD first builds an empty temporary table indexed on client code; the
' invoice scan fills it, and the export then reads it back in code order. Every loop polls the
' form-level mStop flag, so a cancel request closes all open tables and ends the export early.
Imports System.IO
Imports System.Xml
Imports System.IO.SearchOption
Imports Microsoft.VisualBasic
Imports Apollo.ApolloAPI
Imports System.Threading.Thread
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Mail
Imports Infragistics.Win.UltraWinEditors
Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

#Region "Create SAFT"

    'Rotina que cria a FASE CLIENTES no XML
    Function xCreateClientFile(ByVal xml1 As XmlTextWriter)

        ' Untyped locals are Object. wOK is later reused to hold the work-area handle of the
        ' invoice table, and after that of the temporary table.
        Dim wOK
        Dim mcount
        Dim mname
        Dim mClientCode, mCustomerID, mCompanyName, mContact
        Dim mBillingAddress, mPostalCode
        Dim mPhone1, mPhone2, mEMail
        Dim mLocality, mPostalSub
        Dim mCountry
        Dim mBillingAddress1

        '****************************************************************
        ' Clientes da tabela de clientes
        '****************************************************************
        xSAFT_USE(fNORVALIA, "SHARE")
        ' The customer table is read in NORVALIA1 tag order, so the first-pass Customer elements
        ' appear in that order.
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_SetDeleted(-1)

        ' Comecar do inicio do NORVALIA
        sx_GoTop()

        ' Ler NORVALIA
        mcount = 0
        Do While sx_Eof() = 0
            ' mcount is tested before it is incremented, so DoEvents runs on records 1, 11, 21 and
            ' so on. This keeps the form responsive and lets a cancel click set mStop.
            If mcount Mod 10 = 0 Then Application.DoEvents()
            mcount = mcount + 1

            ' On cancel, the function exits without reaching Return True, so the result is
            ' Nothing. Resetting mStop lets the next export start without being stopped at once.
            If mStop = True Then
                sx_CloseAll()
                mname = "***** Interrompido pelo Operador"
                xWriterBox(mname)
                btnCancel.Visible = False
                mStop = False
                Exit Function
            End If

            ' C_SIN feeds CustomerTaxID and C_CLIENT feeds CustomerID.
            mClientCode = Trim(sx_GetString("C_SIN"))
            mCustomerID = Trim(sx_GetString("C_CLIENT"))
            ' A non-blank name is trimmed and passed through xEncodeString before it is written.
            mCompanyName = sx_GetString("C_NAME")
            ' Se não existir nome, por omissão, ficara -> Desconhecido

            If Len(Trim(mCompanyName)) = 0 Then mCompanyName = "Desconhecido" Else mCompanyName = xEncodeString(Trim(mCompanyName))

            mContact = sx_GetString("C_CONTACT")

            mPhone1 = Trim(sx_GetString("C_PHONE1"))
            mPhone2 = Trim(sx_GetString("C_PHONE2"))
            ' The Email element is filled from the C_PHONE3 field.
            mEMail = Trim(sx_GetString("C_PHONE3"))

            ' Each address line is trimmed and the two are joined by one space. Two blank lines
            ' give " ", and a blank second line leaves a trailing space.
            mBillingAddress = Trim(sx_GetString("C_ADDR_1")) & " " & Trim(sx_GetString("C_ADDR_2"))
            mLocality = sx_GetString("C_CITY")
            mPostalSub = sx_GetString("C_PTL_NM")

            ' Alteração A2015030501
            If Trim(mLocality) = "" And Trim(mPostalSub) <> "" Then
                ' The same locality rule is repeated in all three passes. The postal name wins
                ' whenever it is present, the city is kept only when it is the sole value, and
                ' "Desconhecido" is used when both are blank. For example, city "Matosinhos" with
                ' postal name "Porto" gives "Porto", and city "Matosinhos" with a blank postal
                ' name gives "Matosinhos".
                mLocality = sx_GetString("C_PTL_NM")
            ElseIf Trim(mLocality) <> "" And Trim(mPostalSub) = "" Then
                mLocality = mLocality
            ElseIf Trim(mLocality) <> "" And Trim(mPostalSub) <> "" Then
                mLocality = Trim(mPostalSub)
            Else
                mLocality = "Desconhecido"
            End If

            mPostalCode = Trim(sx_GetString("C_POSTAL"))
            mCountry = Trim(sx_GetString("C_COUNTRY"))

            ' ----- Escrever o Registo para o XML
            xml1.WriteStartElement("Customer")

            xml1.WriteStartElement("CustomerID")
            xml1.WriteString(Trim(mCustomerID))
            xml1.WriteEndElement()

            ' AccountID is always the placeholder "Desconhecido".
            xml1.WriteStartElement("AccountID")
            xml1.WriteString("Desconhecido")
            xml1.WriteEndElement()

            xml1.WriteStartElement("CustomerTaxID")
            ' A blank C_SIN makes the tax ID fall back to "Desconhecido".
            If Len(Trim(mClientCode)) > 0 Then xml1.WriteString(mClientCode) Else xml1.WriteString("Desconhecido")
            xml1.WriteEndElement()

            xml1.WriteStartElement("CompanyName")
            xml1.WriteString(Trim(mCompanyName))
            xml1.WriteEndElement()

            ' Contact, Telephone, Fax and Email are written only when non-blank. CompanyName, both
            ' addresses and SelfBillingIndicator are always written.
            If Len(Trim(mContact)) > 0 Then
                xml1.WriteStartElement("Contact")
                xml1.WriteString(Trim(mContact))
                xml1.WriteEndElement()
            End If

            xml1.WriteStartElement("BillingAddress")
            ' The billing and ship-to addresses are built from identical values.
            GravaAddressDetails(xml1, mBillingAddress, mLocality, mPostalCode, mCountry)
            xml1.WriteEndElement()

            xml1.WriteStartElement("ShipToAddress")
            GravaAddressDetails(xml1, mBillingAddress, mLocality, mPostalCode, mCountry)
            xml1.WriteEndElement()

            If Len(Trim(mPhone1)) > 0 Then
                xml1.WriteStartElement("Telephone")
                xml1.WriteString(mPhone1)
                xml1.WriteEndElement()
            End If

            If Len(Trim(mPhone2)) > 0 Then
                xml1.WriteStartElement("Fax")
                xml1.WriteString(mPhone2)
                xml1.WriteEndElement()
            End If

            If Len(Trim(mEMail)) > 0 Then
                xml1.WriteStartElement("Email")
                xml1.WriteString(mEMail)
                xml1.WriteEndElement()
            End If

            xml1.WriteStartElement("SelfBillingIndicator")
            xml1.WriteString("0")
            xml1.WriteEndElement()

            ' This closes the Customer element. Every WriteStartElement in the record has a
            ' matching WriteEndElement, which keeps the writer's nesting balanced.
            xml1.WriteEndElement()

            sx_Skip(1)
        Loop 'Eof do NORVALIA

        sx_Close()

        '****************************************************************
        xml1.WriteStartElement("Customer")

        ' The final-consumer customer is written once per export, after the table records. Its tax
        ' ID 999999990 is the same value the third pass filters out, so it is not repeated there.
        xml1.WriteStartElement("CustomerID")
        xml1.WriteString("99999999")
        xml1.WriteEndElement()

        xml1.WriteStartElement("AccountID")
        xml1.WriteString("Desconhecido")
        xml1.WriteEndElement()

        xml1.WriteStartElement("CustomerTaxID")
        xml1.WriteString("999999990")
        xml1.WriteEndElement()

        xml1.WriteStartElement("CompanyName")
        xml1.WriteString("Consumidor final")
        xml1.WriteEndElement()

        ' The address values are blank strings of widths 60, 50, 20 and 12, passed to
        ' GravaAddressDetails. No contact or phone elements are written for this customer.
        mBillingAddress = Space(60)
        mLocality = Space(50)
        mPostalCode = Space(20)
        mCountry = Space(12)

        xml1.WriteStartElement("BillingAddress")
        GravaAddressDetails(xml1, mBillingAddress, mLocality, mPostalCode, mCountry)
        xml1.WriteEndElement()

        xml1.WriteStartElement("ShipToAddress")
        GravaAddressDetails(xml1, mBillingAddress, mLocality, mPostalCode, mCountry)
        xml1.WriteEndElement()

        xml1.WriteStartElement("SelfBillingIndicator")
        xml1.WriteString("0")
        xml1.WriteEndElement()

        xml1.WriteEndElement()

        ' The temporary folder is fixed here. xCreateF0000CVD deletes and recreates the table each
        ' run, so rows from an earlier run never carry over.
        mTempFolder = "C:\L2000Temp\"
        Dim wFile = mTempFolder & "F0000CVD"
        xCreateF0000CVD(wFile)

        '****************************************************************
        ' OK estamos a usar ficheiros temporários de clientes, código, vendas associadas e 
        ' data anterior do documento com tipo Venda a Dinheiro (F0000CVD.DBF).
        ' O campo C_VENDAS existe por isso o Alias é F000CVD 
        ' Utilizado para retirar duplicados de vendas a dinheiro, para o efeito, 
        ' somamos o valor do número do documento à variável só podendo ser ligado
        ' uma vez. O ficheiro temporario usatop no FT (Faturas de Clientes) é o F0006TOP 
        ' (não está a ser utilizado pois existem problemas com algumas máquinas nas versões posteriores á Windows 2000.
        '****************************************************************

        Dim mNewDtIni = xSAFT_DTOS(sDt1.Value)
        ' Both bounds come from xSAFT_DTOS and are compared with F_INV_DT using string ">". The
        ' comparison is only correct if both share a format whose text order matches date order.
        Dim mNewDtEnd = xSAFT_DTOS(sDt2.Value)
        ' This counts distinct clients added to the temporary table, not documents.
        mNumberOfEntriesPCFFCT = 0

        ' F0000CVD keeps the work-area handle of the temporary table, so the invoice loop can
        ' switch to it with sx_Select.
        Dim F0000CVD = sx_Use(wFile, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        wOK = xSAFT_USE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT3"))
        sx_SetDeleted(-1)

        ' Soft seek positions on the first record at or after the start date when there is no
        ' exact match. It is switched off straight away so that the later sx_Seek on client code
        ' reports a miss as EOF.
        sx_SetSoftSeek(-1)
        sx_Seek(mNewDtIni)
        sx_SetSoftSeek(0)

        ' Se não tem movimentos na data posiciona-se no último e avança um
        If sx_GetString("F_INV_DT") > mNewDtEnd Then
            sx_GoBottom()
            sx_Skip(1)
        End If

        ' Gravar no Temporário
        mcount = 0

        ' wPcfFct starts as 0 but is used as a per-record Boolean flag that marks a qualifying
        ' document.
        Dim wPcfFct = 0
        Dim mAddress As String
        Dim mAddress2
        Dim xNewCliF0000CVD
        Dim mCliVendas

        Do While sx_Eof() = 0
            If mcount Mod 10 = 0 Then Application.DoEvents()
            mcount = mcount + 1

            If mStop = True Then
                sx_CloseAll()
                mname = "***** Interrompido pelo Operador"
                xWriterBox(mname)
                btnCancel.Visible = False
                mStop = False
                Exit Function
            End If

            mDocTp = sx_GetString("F_TYPE")
            mStatus = sx_GetString("F_STATUS")
            mClientCode = sx_GetString("F_SIN")

            wPcfFct = False
            ' Venda a Dinheiro, Vendas a Credito e clientes diferentes de consumidor final
            ' 2018/12/15 -> NIF do Consumidor final não pode ser 999
            ' Só deve sair os documentos "Venda a Dinheiro" 
            ' *==* 2012 em diante está a sair o document de Factura a Credito que não pode.
            If (mDocTp = "$" Or mDocTp = "C") And Len(Trim(mClientCode)) > 0 And Trim(mClientCode) <> "999999990" And mStatus <> "A" Then

                ' The document number is kept so it can be recorded in C_VENDAS below.
                mNumber = sx_GetString("F_NUMBER") 'To Update Documents Lines
                mCompanyName = sx_GetString("F_NAME")

                mAddress = Trim(sx_GetString("F_ADDR_1"))
                mAddress2 = Trim(sx_GetString("F_ADDR_2"))
                mBillingAddress1 = mAddress & " " & mAddress2

                mLocality = sx_GetString("F_CITY")
                ' Esta nova coluna apareceu com o Lei 58/2022 na f-t_cli e podia ser usada para substituir
                mPostalSub = sx_GetString("F_PTL_NM")

                ' Alteração A2015030501
                If Trim(mLocality) = "" And Trim(mPostalSub) <> "" Then
                    mLocality = sx_GetString("F_PTL_NM")
                ElseIf Trim(mLocality) <> "" And Trim(mPostalSub) = "" Then
                    mLocality = mLocality
                ElseIf Trim(mLocality) <> "" And Trim(mPostalSub) <> "" Then
                    mLocality = Trim(mPostalSub)
                Else
                    mLocality = "Desconhecido"
                End If

                mPostalCode = sx_GetString("F_POSTAL")
                mCountry = sx_GetString("F_COUNTRY")

                wPcfFct = True
            End If

            If wPcfFct = True Then

                ' The lookup is exact because soft seek was turned off. EOF (-1) means no row
                ' exists yet for this client code.
                sx_Select(F0000CVD)
                sx_Seek(mClientCode)
                If sx_Eof() = -1 Then
                    xNewCliF0000CVD = True
                Else
                    xNewCliF0000CVD = False
                End If
                If xNewCliF0000CVD = True Then
                    ' Only the first qualifying document of a client supplies the stored name and
                    ' address. Later documents only add their number.
                    sx_AppendBlank()
                    sx_PutString("C_CODE", mClientCode)
                    sx_PutString("C_NAME", mCompanyName)
                    sx_PutString("C_ADDR", mBillingAddress1)
                    sx_PutString("C_CITY", mLocality)
                    sx_PutString("C_PTL_NM", mPostalSub)
                    sx_PutString("C_POSTAL", mPostalCode)
                    sx_PutString("C_COUNTRY", mCountry)
                    sx_PutString("C_VENDAS", mNumber)
                    sx_Commit()
                    mNumberOfEntriesPCFFCT += 1
                Else
                    ' Later documents append ",number". For example, documents 101 and then 205
                    ' for one client leave C_VENDAS as "101,205".
                    mCliVendas = Trim(sx_GetString("C_VENDAS"))
                    sx_PutString("C_VENDAS", mCliVendas + "," + mNumber)
                End If

            End If

            ' The invoice area must be reselected before skipping; otherwise sx_Skip would move
            ' the temporary table instead.
            sx_Select(wOK)
            sx_Skip(1)

            If sx_Eof() = 0 Then
                ' Se os doc. tem á frente data > de dois anos faz SKIP
                If sx_GetString("F_INV_DT") > mNewDtEnd Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        Loop ' Eof do PCFFCT

        '=============================
        sx_CloseAll()
        ' ----- Gravar F0000CVD (Vendas a Dinheiro) no XML
        ' anular a wOK para não complicar (tem x anos anteriores e x posteriores)
        '-----------------------------
        wOK = sx_Use(wFile, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        ' Comecar do inicio
        sx_GoTop()

        ' Ler o F0000CVD
        mcount = 0
        ' Rows come out in C_CODE order, one Customer per distinct client code.
        Do While sx_Eof() = 0
            If mcount Mod 10 = 0 Then Application.DoEvents()
            mcount = mcount + 1

            If mStop = True Then
                sx_CloseAll()
                mname = "***** Interrompido pelo Operador"
                xWriterBox(mname)
                Exit Function
            End If

            ' The stored client code is used for both CustomerID and CustomerTaxID.
            mClientCode = sx_GetString("C_CODE")
            mCompanyName = sx_GetString("C_NAME")
            mPhone1 = ""

            mBillingAddress = Trim(sx_GetString("C_ADDR"))
            mLocality = sx_GetString("C_CITY")
            mPostalSub = sx_GetString("C_PTL_NM")

            ' Alteração A2015030501
            If Trim(mLocality) = "" And Trim(mPostalSub) <> "" Then
                mLocality = sx_GetString("C_PTL_NM")
            ElseIf Trim(mLocality) <> "" And Trim(mPostalSub) = "" Then
                mLocality = mLocality
            ElseIf Trim(mLocality) <> "" And Trim(mPostalSub) <> "" Then
                mLocality = Trim(mPostalSub)
            Else
                mLocality = "Desconhecido"
            End If

            mPostalCode = sx_GetString("C_POSTAL")
            mCountry = sx_GetString("C_COUNTRY")

            ' ----- Escrever do Registo para XML
            xml1.WriteStartElement("Customer")

            xml1.WriteStartElement("CustomerID")
            xml1.WriteString(Trim(mClientCode))
            xml1.WriteEndElement()

            xml1.WriteStartElement("AccountID")
            xml1.WriteString("Desconhecido")
            xml1.WriteEndElement()

            xml1.WriteStartElement("CustomerTaxID")
            xml1.WriteString(Trim(mClientCode))
            xml1.WriteEndElement()

            xml1.WriteStartElement("CompanyName")
            ' The name is written as stored in the temporary table. Unlike the first pass, it is
            ' not passed through xEncodeString.
            xml1.WriteString(mCompanyName)
            xml1.WriteEndElement()

            ' Contact, Telephone, Fax, Email and Website are always written here, each with the
            ' fixed placeholder "Desconhecido".
            xml1.WriteStartElement("Contact")
            xml1.WriteString("Desconhecido")
            xml1.WriteEndElement()

            xml1.WriteStartElement("BillingAddress")
            GravaAddressDetails(xml1, mBillingAddress, mLocality, mPostalCode, mCountry)
            xml1.WriteEndElement()

            xml1.WriteStartElement("ShipToAddress")
            GravaAddressDetails(xml1, mBillingAddress, mLocality, mPostalCode, mCountry)
            xml1.WriteEndElement()

            xml1.WriteStartElement("Telephone")
            xml1.WriteString("Desconhecido")
            xml1.WriteEndElement()

            xml1.WriteStartElement("Fax")
            xml1.WriteString("Desconhecido")
            xml1.WriteEndElement()

            xml1.WriteStartElement("Email")
            xml1.WriteString("Desconhecido")
            xml1.WriteEndElement()

            xml1.WriteStartElement("Website")
            xml1.WriteString("Desconhecido")
            xml1.WriteEndElement()

            xml1.WriteStartElement("SelfBillingIndicator")
            xml1.WriteString("0")
            xml1.WriteEndElement()

            xml1.WriteEndElement()

            sx_Skip(1)
        Loop ' Eof do F0000CVD

        sx_Close()

        ' True is returned only when all three passes complete. A cancel leaves the result as
        ' Nothing.
        Return True

    End Function

    ''' <summary>
    ''' Deletes any previous .DBF and .CDX at the given base path, creates the table with the fields
    ''' below, and builds the TmpCdx1 tag on C_CODE. The table is left closed and empty for the
    ''' caller to reopen exclusively. File.Delete raises no error when a file is absent, so the
    ''' first run also works. The function has no Return, so it yields Nothing.
    ''' </summary>
    Function xCreateF0000CVD(ByRef w_file As String) As Object

        File.Delete(w_file + ".DBF")
        Dim wIndex = w_file + ".CDX"
        File.Delete(wIndex)

        Dim wBarWidth As Integer = 8

        Dim fTemp = sx_CreateNew(w_file + ".DBF", "Tmp", _
                SDEFOX, wBarWidth)

        ' C_CODE holds the client code that is seeked and indexed. C_VENDAS, at 200 characters,
        ' accumulates the comma-separated document numbers.
        sx_CreateField("C_CODE", "C", 14, 0)
        ' Total de nomes com 51 deu erro: 'C_NAME' field can not be greater than 50 characters
        sx_CreateField("C_NAME", "C", 50, 0)
        ' Guardar morada e codigo postal
        sx_CreateField("C_ADDR", "C", 200, 0)
        sx_CreateField("C_CITY", "C", 50, 0)
        ' Portugal
        sx_CreateField("C_POSTAL", "C", 12, 0)
        sx_CreateField("C_PTL_NM", "C", 30, 0)
        ' Portugal
        sx_CreateField("C_COUNTRY", "C", 30, 0)

        ' Guardar as vendas associadas
        sx_CreateField("C_VENDAS", "C", 200, 0)

        sx_CreateExec()
        sx_Close()

        '-----

        Dim fTempo = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' The tag is written into the .CDX file deleted above. Both the exact seeks during the
        ' invoice scan and the ordered readback depend on it.
        Dim wcdx_Temp1 = sx_IndexTag(wIndex, "TmpCdx1", "C_CODE", 0, 0, "")

        sx_Close()

    End Function
#End Region

End Class
