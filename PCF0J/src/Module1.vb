' Builds a SOAP envelope that registers one invoice and creates an empty dBase table through the
' ACE OLE DB provider. The invoice request is assembled by plain string concatenation in document
' order: a WS-Security UsernameToken header first, then a body with invoice identifiers, two tax
' lines and the document totals. Table creation deletes any existing file, then passes a CREATE
' TABLE statement and a folder-based connection string to CreateOleDbCommand.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Apollo.ApolloAPI
Module Module1

    ''' <summary>
    ''' A public module-level field, so every procedure in the module and other code in the project
    ''' reads and writes the same value.
    ''' </summary>
    Public mGuiaNum As String = ""
    '
    Public Function SOAPRequest_Factura()

        ' These four values are concatenated into the header tags without escaping, so a value
        ' containing < or & would produce malformed XML.
        Dim mUtilizadorNome
        mUtilizadorNome = "NOME DO UTILIZADOR VAI AQUI"
        '
        Dim mPassEncriptada
        mPassEncriptada = "PASSWORD ENCRIPTADA VAI AQUI"
        '
        Dim mNonce
        mNonce = "Chave simetrica encriptada com a chave publica"
        '
        Dim mCreated
        mCreated = "DADOS ENCRIPTADOS VÃO AQUI"
        '
        Dim mSOAPREQUEST
        mSOAPREQUEST = ""
        '
        mSOAPREQUEST = mSOAPREQUEST & "<?xml version='1.0' encoding='UTF-8'  standalone='no'?>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<SOAP-ENV:Envelope xmlns:SOAP-ENV='http://schemas.xmlsoap.org/soap/envelope/'>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<SOAP-ENV:Header>" & vbCrLf
        ' The namespace declared here covers only the wss-prefixed elements inside the Security
        ' block.
        mSOAPREQUEST = mSOAPREQUEST & "<wss:Security xmlns:wss='http://schemas.xmlsoap.org/ws/2002/12/secext'>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<wss:UsernameToken>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<wss:Username>" + mUtilizadorNome + "</wss:Username>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<wss:Password>" + mPassEncriptada + "</wss:Password>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<wss:Nonce>" + mNonce + "</wss:Nonce>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<wss:Created>" + mCreated + "</wss:Created>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "</wss:UsernameToken>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "</wss:Security>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "</SOAP-ENV:Header>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<SOAP-ENV:Body>" & vbCrLf
        ' Only the ns2-prefixed children belong to this namespace. No default xmlns is declared,
        ' so TaxRegistrationNumber, CustomerTaxID, Line and DocumentTotals are in no namespace.
        mSOAPREQUEST = mSOAPREQUEST & "<ns2:RegisterInvoiceElem xmlns:ns2='http://servicos.portaldasfinancas.gov.pt/faturas'>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<TaxRegistrationNumber>123456789</TaxRegistrationNumber>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<ns2:InvoiceNo>00502/13F</ns2:InvoiceNo>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<ns2:InvoiceDate>2013-03-27</ns2:InvoiceDate>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<ns2:InvoiceType>FT</ns2:InvoiceType>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<CustomerTaxID>987654321</CustomerTaxID>" & vbCrLf
        ' Each Line has one DebitAmount and one Tax block. Here there are two lines, 200.00 and
        ' 400.00, both at 23 percent, and the totals below are built from them.
        mSOAPREQUEST = mSOAPREQUEST & "<Line>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<ns2:DebitAmount>200.00</ns2:DebitAmount>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<ns2:Tax>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<ns2:TaxType>IVA</ns2:TaxType>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<ns2:TaxCountryRegion>PT</ns2:TaxCountryRegion>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<ns2:TaxPercentage>23</ns2:TaxPercentage>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "</ns2:Tax>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "</Line>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<Line>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<ns2:DebitAmount>400.00</ns2:DebitAmount>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<ns2:Tax>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<ns2:TaxType>IVA</ns2:TaxType>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<ns2:TaxCountryRegion>PT</ns2:TaxCountryRegion>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<ns2:TaxPercentage>23</ns2:TaxPercentage>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "</ns2:Tax>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "</Line>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<DocumentTotals>" & vbCrLf
        ' These totals must agree with the lines above. Net is 200.00 + 400.00 = 600.00, tax is
        ' 23% of 600.00 = 138.00, and gross is 600.00 + 138.00 = 738.00. Changing an amount or
        ' rate means recomputing all three.
        mSOAPREQUEST = mSOAPREQUEST & "<ns2:TaxPayable>138.00</ns2:TaxPayable>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<ns2:NetTotal>600.00</ns2:NetTotal>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "<ns2:GrossTotal>738.00</ns2:GrossTotal>" & vbCrLf
        mSOAPREQUEST = mSOAPREQUEST & "</DocumentTotals>" & vbCrLf
        ' The last three appends add no vbCrLf, so these closing tags run together on one line.
        ' That whitespace does not change the XML content.
        mSOAPREQUEST = mSOAPREQUEST & "</ns2:RegisterInvoiceElem>"
        mSOAPREQUEST = mSOAPREQUEST & "</SOAP-ENV:Body>"
        mSOAPREQUEST = mSOAPREQUEST & "</SOAP-ENV:Envelope>"
        MsgBox("SOAP Request para uma factura criado")

    End Function


    Public Function xCreateTable()
        ' XTABOID is the full path to the .dbf file, used for the existence check and delete, so
        ' that CREATE TABLE does not meet an existing table. XTABOIF is the OLE DB connection
        ' string.
        Dim XTABOID As String = ""
        ' The dBase format allows field names of at most ten characters. Every column name in the
        ' statement below fits that limit.
        Dim XTABOIF As String = ""
        '
        XTABOID = "C:\PCFFILES\DATA\PCFGIA.DBF"
        '
        If File.Exists(XTABOID) Then File.Delete(XTABOID)

        ' For dBase the data source is the folder, not the file. The table name PCFGIA in the
        ' CREATE statement maps to PCFGIA.DBF inside that folder.
        XTABOIF = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source='" & "C:\PCFFILES\DATA\" & "';Extended Properties=dBase 5.0"
        '
        CreateOleDbCommand("CREATE TABLE PCFGIA ( " & _
                          "F_SEL    CHAR(1), " & _
                          "F_NUMBER CHAR(8), " & _
                          "F_CLIENT CHAR(8), " & _
                          "F_NAME   CHAR(35), " & _
                          "F_TYPE   CHAR(1), " & _
                          "F_STAT   CHAR(1), " & _
                          "F_INV_DT DATE, " & _
                          "F_TOTLIQ DECIMAL(12, 2) " & _
                          " ) ", XTABOIF)
        ' The path in this message matches the folder in the connection string and the table name
        ' in the CREATE statement.
        MsgBox("Criou um C:\PCFFILES\DATA\PCFGIA vazio")
    End Function

    Public Function xLoadGuias()
    End Function

    ''' <summary>
    ''' The SQL text comes first and the connection string second. Both are String, so a swapped
    ''' call still compiles.
    ''' </summary>
    Private Sub CreateOleDbCommand(ByVal fileCreateString As String,
                                   ByVal connectionString As String)

    End Sub

End Module
