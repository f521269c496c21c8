Imports System.IO
Imports System.Xml
Imports Apollo.ApolloAPI
Imports PCF0N.SAFT1
Imports PCF0N.SAFT2

Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

#Region " Create CLIENT File "
    '---------------------
    ' LOAD Client File
    '---------------------
    Public Function xCreateClientFile(ByVal xml1 As XmlTextWriter)

        Dim w_fct1, w_ffct As Object
        Dim mNewName1, mNewAddr1, mNewCity1, mNewPs_Cd1, mptl_nm1, mNewCountry1 As Object
        Dim mNewCode, mNewName, mNewTel, mNewAddr, mNewCity, mNewPs_Cd, mptl_nm, mNewCountry As Object
        Dim mNewSIN, mNewFax, mNewEmail As Object
        Dim mNewContact As Object
        Dim mNewAddr1Street, mNewAddr2Street As String
        Dim w_file, mdoc_sta1, ok_to_write, mNewAddr2, Be_Write, mText As Object

        xSAFT_USE(fNORVALIA, "SHARE")  'LE ficheiro CLIENTES 
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        ' Records marked for deletion are skipped.
        sx_SetDeleted(-1)
        sx_GoTop()
        i = 0
        Do While sx_Eof() = 0
            ' Yielding every 10 records keeps the form responsive and lets mStop change while the
            ' loop runs.
            If (i Mod 10 = 0) Then
                Application.DoEvents()
            End If
            i = i + 1
            If mStop = True Then
                ' All work areas are closed before leaving. The function then returns Nothing,
                ' while a completed run returns True.
                sx_CloseAll()
                xWriterBox("***** Interrompido pelo Operador")
                btnCancel.Visible = False
                Exit Function
            End If

            mNewSIN = Trim(sx_GetString("C_SIN"))
            mNewCode = Trim(sx_GetString("C_CLIENT"))
            mNewName = sx_GetString("C_NAME")
            ' A blank name becomes "Desconhecido". Otherwise the trimmed name passes through
            ' xEncodeString before it is written.
            If Len(Trim(mNewName)) = 0 Then
                mNewName = "Desconhecido"
            Else
                mNewName = xEncodeString(Trim(mNewName))
            End If
            mNewContact = sx_GetString("C_CONTACT")
            mNewTel = Trim(sx_GetString("C_PHONE1"))
            mNewFax = Trim(sx_GetString("C_PHONE2"))
            mNewEmail = Trim(sx_GetString("C_PHONE3"))
            mNewAddr1Street = Trim(sx_GetString("C_ADDR_1"))
            mNewAddr2Street = Trim(sx_GetString("C_ADDR_2"))
            mNewAddr = mNewAddr1Street + " " + mNewAddr2Street
            mNewCity = sx_GetString("C_CITY")
            mptl_nm = sx_GetString("C_PTL_NM")
            ' A postal locality name wins whenever present. C_CITY is used only when the locality
            ' is blank, and "Desconhecido" when both are blank. For example, city "Lisboa" and
            ' locality "Lisboa Centro" give "Lisboa Centro".
            If Trim(mNewCity) = "" And Trim(mptl_nm) <> "" Then
                mNewCity = sx_GetString("C_PTL_NM")
            ElseIf Trim(mNewCity) <> "" And Trim(mptl_nm) = "" Then
                mNewCity = mNewCity
            ElseIf Trim(mNewCity) <> "" And Trim(mptl_nm) <> "" Then
                mNewCity = Trim(mptl_nm)
            Else
                mNewCity = "Desconhecido"
            End If
            mNewPs_Cd = Trim(sx_GetString("C_POSTAL"))
            mNewCountry = Trim(sx_GetString("C_COUNTRY"))

            '<Customer>
            xml1.WriteStartElement("Customer")
            '<CustomerID>
            '   Obrigató­rio. Identificador único do cliente. Recomenda-se tal como é usado no ficheiro de dados de Gestão.
            xml1.WriteStartElement("CustomerID") : xml1.WriteString(Trim(mNewCode)) : xml1.WriteEndElement()
            '<AccountID>
            '   Obrigatório. Identificador da conta do cliente, conforme é usada no ficheiro da Contabilidade. 
            xml1.WriteStartElement("AccountID") : xml1.WriteString("Desconhecido") : xml1.WriteEndElement()
            '<CustomerTaxID>
            '   Obrigatório. Indica o Número de Identificação Fiscal (NIF) do adquirente.
            xml1.WriteStartElement("CustomerTaxID")
            ' CustomerTaxID is required, so a blank tax number is written as "Desconhecido".
            If Len(Trim(mNewSIN)) > 0 Then
                xml1.WriteString(mNewSIN)
            Else
                xml1.WriteString("Desconhecido")
            End If
            xml1.WriteEndElement()
            'Obrigatório. Indica o nome ou razão social do adquirente.
            xml1.WriteStartElement("CompanyName") : xml1.WriteString(Trim(mNewName)) : xml1.WriteEndElement()
            'Opcional. Indica o nome da pessoa de contato por conta da empresa.
            If Len(Trim(mNewContact)) > 0 Then
                xml1.WriteStartElement("Contact") : xml1.WriteString(Trim(mNewContact)) : xml1.WriteEndElement()
            End If

            '<BillingAddress>
            '   Morada do cliente.
            xml1.WriteStartElement("BillingAddress") : GravaAddressDetails(xml1, mNewAddr, mNewCity, mNewPs_Cd, mNewCountry) : xml1.WriteEndElement()  '</BillingAddress>

            '<ShipToAddress>
            '   neste campo o ponto 3 do Art.9º CIVA indica (em nosso entender) em nossa opinião a entrada de mercadorias.
            xml1.WriteStartElement("ShipToAddress") : GravaAddressDetails(xml1, mNewAddr, mNewCity, mNewPs_Cd, mNewCountry) : xml1.WriteEndElement()  '</ShipeToAddress>

            '<Telephone>
            'Opcional. Indica o número de telefone associado ao cliente.
            If Len(Trim(mNewTel)) > 0 Then
                xml1.WriteStartElement("Telephone") : xml1.WriteString(mNewTel) : xml1.WriteEndElement()
            End If
            'Opcional. Indica o número de fax associado ao cliente.
            If Len(Trim(mNewFax)) > 0 Then
                xml1.WriteStartElement("Fax") : xml1.WriteString(mNewFax) : xml1.WriteEndElement()
            End If
            'Opcional. Indica o endereço de correio eletrónico associado ao cliente. Este pode consistir em um ou mais endereços, separados pelo carater "/".
            If Len(Trim(mNewEmail)) > 0 Then
                xml1.WriteStartElement("Email") : xml1.WriteString(mNewEmail) : xml1.WriteEndElement()
            End If

            'Obrigatório. Indica que se trata de uma faturação realizada pelo adquirente, ou seja, autofaturação.
            'Comentário - A autofaturação refere-se a situações de facturação, previstas no nosso ordenamento, em que o adquirente é quem emite as facturas, mediante um acordo previamente definido com o fornecedor, que é obrigatoriamente sujeito passivo de IVA.
            xml1.WriteStartElement("SelfBillingIndicator") : xml1.WriteString("0") : xml1.WriteEndElement()

            ' Closes the Customer element opened for this record.
            xml1.WriteEndElement()

            sx_Skip(1)
        Loop
        sx_Close()

        'create one occurence normal customer 99999999 - Consumidor final
        xml1.WriteStartElement("Customer")

        ' Generic final-consumer record with fixed ID 99999999 and tax ID 999999990. It is written
        ' exactly once, whatever the period.
        xml1.WriteStartElement("CustomerID") : xml1.WriteString("99999999") : xml1.WriteEndElement()
        xml1.WriteStartElement("AccountID") : xml1.WriteString("Desconhecido") : xml1.WriteEndElement()
        xml1.WriteStartElement("CustomerTaxID") : xml1.WriteString("999999990") : xml1.WriteEndElement()
        xml1.WriteStartElement("CompanyName") : xml1.WriteString("Consumidor final") : xml1.WriteEndElement()

        'BillingAddress
        mNewAddr = Space(60)
        mNewCity = Space(50)
        mNewPs_Cd = Space(20)
        mNewCountry = Space(12)

        xml1.WriteStartElement("BillingAddress") : GravaAddressDetails(xml1, mNewAddr, mNewCity, mNewPs_Cd, mNewCountry) : xml1.WriteEndElement()  '</BillingAddress>

        ' ShipToAddress
        xml1.WriteStartElement("ShipToAddress") : GravaAddressDetails(xml1, mNewAddr, mNewCity, mNewPs_Cd, mNewCountry) : xml1.WriteEndElement()  '</ShipeToAddress>

        'Opcional. Indica que é faturação realizada pelo cliente.
        xml1.WriteStartElement("SelfBillingIndicator") : xml1.WriteString("0") : xml1.WriteEndElement()

        xml1.WriteEndElement()

        '-------CREATE NEW CLIENTS THROUGH TRANSACTION CLIENTES-----------------------------
        '-------MOVE NEW TRANSACTION CLIENTS TO FICHEIRO DE CLIENTES-----------------------------------
        '-------CLOSE FILES-----------------------------------

        'create file 
        mTempFolder = "C:\L2000Temp\"
        ' Base name without extension; xCreateF0000CVD adds .DBF and .CDX.
        w_file = mTempFolder + "F0000CVD"

        ' The temporary table and its index are recreated on every run, so customers from a
        ' previous export cannot carry over.
        xCreateF0000CVD(w_file)

        'sDt1.Value é a data inicial selecionada no user form
        mStartDate = xSAFT_DTOS(sDt1.Value)
        'sDt2.Value é a data final selecionada no user form
        mEndDate = xSAFT_DTOS(sDt2.Value)

        ' Counts rows appended to the temporary table, which is the number of distinct extra
        ' customers, not documents.
        mNumberOfEntriesPCFFCT = 0

        w_fct1 = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)  'Ficheiro tenporário das transacções de Venndas
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        w_ffct = xSAFT_USE(fPCFFCT, "SHARE")  'LE ficheiro FATURAS 
        sx_SetOrder(sx_TagArea("PCFFCT3"))  'move faturas do cliente que o user escolheu
        'Set-Deleted On
        sx_SetDeleted(-1)  'Ignora registos mARCADOS PARA ELIMINAÇÃO
        ' Soft seek is on so a start date with no matching invoice still positions on the next
        ' later key. It is switched off again so the seek on the temporary table below is exact,
        ' where EOF means "not found".
        sx_SetSoftSeek(-1)
        sx_Seek(mStartDate)  'vai para data inicial escolhida no user form
        sx_SetSoftSeek(0)
        ' Soft seek may land on a record already past the period end, so jump straight to EOF and
        ' skip the loop. F_INV_DT is compared as a string, so this only works while xSAFT_DTOS
        ' yields dates that sort as text.
        If CStr(sx_GetString("F_INV_DT")) > mEndDate Then  'se data primeiro registo depois da data final
            sx_GoBottom()  'last record
            sx_Skip(1)  'Agora (EOF) isto vai sair do record válido
        End If
        i = 0
        While sx_Eof() = 0  '  DO WHILE .NOT. EOF()
            If (i Mod 10 = 0) Then
                Application.DoEvents()
            End If
            i = i + 1
            If mStop = True Then
                sx_CloseAll()
                xWriterBox("***** Interrompido pelo Operador")
                btnCancel.Visible = False
                Exit Function
            End If

            '"Transaction Type -  $ pontos- são as vendas a pronto que têm de ser convertidas em faturas como a N01"
            mDocTp = sx_GetString("F_TYPE")
            mdoc_sta1 = sx_GetString("F_STATUS")
            mNewSIN = sx_GetString("F_SIN")
            ok_to_write = False
            ' Only "$" and "C" documents that are not of status "A" and carry a tax number
            ' qualify. The generic 999999990 is excluded because that consumer is already written
            ' once above.
            If (mDocTp = "$" Or mDocTp = "C") And Len(Trim(mNewSIN)) > 0 And Trim(mNewSIN) <> "999999990" And mdoc_sta1 <> "A" Then
                mNumber = CStr(sx_GetString("F_NUMBER"))
                mNewName1 = sx_GetString("F_NAME")
                mNewAddr1 = Trim(sx_GetString("F_ADDR_1")) : mNewAddr2 = Trim(sx_GetString("F_ADDR_2"))
                mNewAddr1 = mNewAddr1 & " " & mNewAddr2
                mNewCity1 = sx_GetString("F_CITY")
                mptl_nm1 = sx_GetString("F_PTL_NM")
                If Trim(mNewCity1) = "" And Trim(mptl_nm1) <> "" Then
                    mNewCity1 = sx_GetString("F_PTL_NM")
                ElseIf Trim(mNewCity1) <> "" And Trim(mptl_nm1) = "" Then
                    mNewCity1 = mNewCity1
                ElseIf Trim(mNewCity1) <> "" And Trim(mptl_nm1) <> "" Then
                    mNewCity1 = Trim(mptl_nm1)
                Else : mNewCity1 = "Desconhecido"
                End If
                mNewPs_Cd1 = sx_GetString("F_POSTAL")
                mNewCountry1 = sx_GetString("F_COUNTRY")
                ok_to_write = True

            End If
            If ok_to_write = True Then
                sx_Select(w_fct1)
                ' The temporary table is indexed on C_CODE, which holds the tax number, so each
                ' tax number gets one row. Name and address come from the first qualifying
                ' document; later ones only extend C_VENDAS.
                sx_Seek(mNewSIN)
                If sx_Eof() = -1 Then
                    Be_Write = True
                Else : Be_Write = False
                End If
                If Be_Write = True Then
                    sx_AppendBlank()
                    sx_PutString("C_CODE", mNewSIN)
                    sx_PutString("C_NAME", mNewName1)
                    sx_PutString("C_ADDR", mNewAddr1)
                    sx_PutString("C_CITY", mNewCity1)
                    sx_PutString("C_PTL_NM", mptl_nm1)
                    sx_PutString("C_POSTAL", mNewPs_Cd1)
                    sx_PutString("C_COUNTRY", mNewCountry1)
                    sx_PutString("C_VENDAS", mNumber)
                    sx_Commit()
                    mNumberOfEntriesPCFFCT = mNumberOfEntriesPCFFCT + 1
                Else  'mete mais documentos para a mesmoa entity
                    mText = Trim(sx_GetString("C_VENDAS"))
                    ' Document numbers accumulate comma-separated, e.g. "101" then "101,205",
                    ' inside a fixed 200-character field.
                    sx_PutString("C_VENDAS", mText + "," + mNumber)
                End If
            End If
            ' The seek and append switched the current area to the temporary table. The invoice
            ' area must be reselected before Skip, or the wrong file advances.
            sx_Select(w_ffct)
            sx_Skip(1)



            ' Reading a field at EOF is avoided. Once a record past the end date is reached,
            ' forcing EOF ends the scan, because the PCFFCT3 order is by date.
            If sx_Eof() = 0 Then  'se não estiver no fim do ficheiro
                If CStr(sx_GetString("F_INV_DT")) > mEndDate Then  'se data atual registo depois da data final
                    sx_GoBottom()  'last record
                    sx_Skip(1)  'Agora (EOF) isto vai sair do record válido
                End If
            End If

        End While
        sx_CloseAll()

        'ESCREVE DADOS DOS CLIENTES QUE ESTÂO NO PCFFCT E NÂO NO NORVALIA.

        w_fct1 = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)  'Ficheiro tenporário das transacções de Venndas
        ' The second pass reads in C_CODE order, so these extra customers come out sorted by tax
        ' number.
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_GoTop()  'first record
        i = 0
        While sx_Eof() = 0  '  DO WHILE .NOT. EOF()
            If (i Mod 10 = 0) Then
                Application.DoEvents()
            End If
            i = i + 1
            If mStop = True Then
                sx_CloseAll()
                xWriterBox("***** Interrompido pelo Operador")
                Exit Function
            End If
            '  'CLIENTES
            mNewSIN = sx_GetString("C_CODE")
            mNewName = sx_GetString("C_NAME")
            mNewTel = ""

            'Morada
            mNewAddr = Trim(sx_GetString("C_ADDR"))
            mNewCity = sx_GetString("C_CITY")
            mptl_nm = sx_GetString("C_PTL_NM")
            If Trim(mNewCity) = "" And Trim(mptl_nm) <> "" Then
                mNewCity = sx_GetString("C_PTL_NM")
            ElseIf Trim(mNewCity) <> "" And Trim(mptl_nm) = "" Then
                mNewCity = mNewCity
            ElseIf Trim(mNewCity) <> "" And Trim(mptl_nm) <> "" Then
                mNewCity = Trim(mptl_nm)
            Else
                mNewCity = "Desconhecido"
            End If
            mNewPs_Cd = sx_GetString("C_POSTAL")
            mNewCountry = sx_GetString("C_COUNTRY")

            '<Customer>
            xml1.WriteStartElement("Customer")
            '<CustomerID>
            '   Obrigató­rio. Identificador único do cliente. Recomenda-se tal como é usado no ficheiro de dados de Gestão.
            xml1.WriteStartElement("CustomerID") : xml1.WriteString(Trim(mNewSIN)) : xml1.WriteEndElement()
            '<AccountID>
            '   Obrigatório. Identificador da conta do cliente, conforme é usada no ficheiro da Contabilidade. 
            xml1.WriteStartElement("AccountID") : xml1.WriteString("Desconhecido") : xml1.WriteEndElement()
            '<CustomerTaxID>
            '   Obrigatório. Indica o Número de Identificação Fiscal (NIF) do adquirente.
            xml1.WriteStartElement("CustomerTaxID") : xml1.WriteString(Trim(mNewSIN)) : xml1.WriteEndElement()
            'Obrigatório. Indica o nome ou razão social do adquirente.
            xml1.WriteStartElement("CompanyName") : xml1.WriteString(mNewName) : xml1.WriteEndElement()
            'Opcional. Indica o nome da pessoa de contato por conta da empresa.
            xml1.WriteStartElement("Contact") : xml1.WriteString("Desconhecido") : xml1.WriteEndElement()

            '<BillingAddress>
            '   Morada do cliente.
            xml1.WriteStartElement("BillingAddress") : GravaAddressDetails(xml1, mNewAddr, mNewCity, mNewPs_Cd, mNewCountry) : xml1.WriteEndElement()  '</BillingAddress>

            '<ShipToAddress>
            '   neste campo o ponto 3 do Art.9º CIVA indica (em nosso entender) em nossa opinião a entrada de mercadorias.
            xml1.WriteStartElement("ShipToAddress") : GravaAddressDetails(xml1, mNewAddr, mNewCity, mNewPs_Cd, mNewCountry) : xml1.WriteEndElement()  '</ShipeToAddress>

            'Opcional. Indica o número de telefone associado ao cliente.
            xml1.WriteStartElement("Telephone") : xml1.WriteString("Desconhecido") : xml1.WriteEndElement()
            'Opcional. Indica o número de fax associado ao cliente.
            xml1.WriteStartElement("Fax") : xml1.WriteString("Desconhecido") : xml1.WriteEndElement()
            'Opcional. Indica o endereço de correio eletrónico associado ao cliente. Este pode consistir em um ou mais endereços, separados pelo carater "/".
            xml1.WriteStartElement("Email") : xml1.WriteString("Desconhecido") : xml1.WriteEndElement()
            'Opcional. Indica o endereço Web associado ao cliente.
            xml1.WriteStartElement("Website") : xml1.WriteString("Desconhecido") : xml1.WriteEndElement()
            'Obrigatório. Indica que se trata de uma faturação realizada pelo adquirente, ou seja, autofaturação.
            'Comentário - A autofaturação refere-se a situações de facturação, previstas no nosso ordenamento, em que o adquirente é quem emite as facturas, mediante um acordo previamente definido com o fornecedor, que é obrigatoriamente sujeito passivo de IVA.
            xml1.WriteStartElement("SelfBillingIndicator") : xml1.WriteString("0") : xml1.WriteEndElement()

            xml1.WriteEndElement()

            sx_Skip(1)

        End While

        sx_Close()
        Return True

    End Function

    Public Function xCreateF0000CVD(ByRef w_file As String)
        Dim mDBF, mCDX As Object
        Dim mNumFields As Integer
        Dim w_fmp, w_ As Object


        ' File.Delete does not fail when the file is absent, so the first run needs no existence
        ' check. The CDX goes too, so no stale index is reopened with the new table.
        File.Delete(w_file + ".DBF")
        mCDX = w_file + ".CDX"
        File.Delete(mCDX)

        mDBF = w_file + ".DBF"
        ' Must match the number of sx_CreateField calls below.
        mNumFields = 8
        w_fmp = sx_CreateNew(mDBF, "Tmp", SDEFOX, mNumFields)  'OPEN the file
        sx_CreateField("C_CODE", "C", 14, 0)
        sx_CreateField("C_NAME", "C", 50, 0)
        ' Holds both address lines joined with a space.
        sx_CreateField("C_ADDR", "C", 200, 0)  'era 50 passei para 200 PARA PODER conter 3 moradas
        sx_CreateField("C_CITY", "C", 50, 0)
        sx_CreateField("C_POSTAL", "C", 12, 0)
        sx_CreateField("C_PTL_NM", "C", 30, 0)
        sx_CreateField("C_COUNTRY", "C", 30, 0)
        sx_CreateField("C_VENDAS", "C", 200, 0)
        sx_CreateExec()
        sx_Close()

        w_fmp = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)  'opens ficheiros temporariamente completo

        'Create indexes
        w_ = sx_IndexTag(mCDX, "TmpCdx1", "C_CODE", 0, 0, "")
        sx_Close()


    End Function
#End Region


End Class
