' Builds the annual stock inventory XML from a temporary table, prepares that table and the
' inventory panel, lists certificates, validates XML files against a schema, and handles the
' form's other toolbar buttons. btnInventory_Click fills the inventory panel and sets the default
' year and output path. xLoadInvXMLVal then reads the table whose columns xCriaInvFile defines and
' writes one Stock element per row. The cancel button sets mInvCancel, which the export loop
' checks between rows. ValidateXML and ValidationCallBack share mValidXml: it is reset before the
' read, and any reported schema problem clears it.
Imports System.Xml.Schema
Imports System.Xml
Imports System.IO
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports Apollo.ApolloAPI
Imports C1.Win.C1FlexGrid
Imports System.Diagnostics
Imports System.Globalization

Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ValidateXML sets this to True before reading. ValidationCallBack sets it to False on every
    ''' schema message, and ValidateXML checks it after the read loop to decide its result.
    ''' </summary>
    Private mValidXml As Boolean
    ''' <summary>
    ''' xLoadInvXMLVal resets this at the start of each export, btnCancelInv_Click sets it, and the
    ''' export loop polls it on every row.
    ''' </summary>
    Private mInvCancel As Boolean

    '####### Gerar ficheiro de Inventário de acordo com o Art 72 (Portaria 379-2012)########################
    Public Function xLoadInvXMLVal()

        Dim mTaxSchema

        Dim rsStocks As Object
        Dim mInvfileExists
        Dim mY As Object
        Dim xInvFile

        btnCancel.Visible = True

        Dim mStockQuant As Object

        Dim mTempFile As Object
        Dim mProductCategory As Object
        Dim mProductCode As Object
        Dim mProductDescription As Object
        Dim mProductNumberCode As Object
        Dim mUnitOfMeasure As Object
        Dim mClosingStockValue As Object
        Dim mMyxmldocFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Dim mVersao As Object

        Dim fInfo As IO.FileInfo

        Dim xFile As String = Trim(sInvFileName.Text)
        ' mSchemaFile is shared with ValidateXML, so running an export also changes which schema
        ' the validate button uses.
        mSchemaFile = mMyxmldocFolder + "\Inventario_2_01.xsd"

        ' If the file already exists, the user must confirm. Declining hides the progress bar and
        ' returns before anything is written. Accepting deletes the old file so the writer starts
        ' from empty.
        If System.IO.File.Exists(xFile) = True Then
            If MsgBox("Ficheiro já existe. Escreve por cima?", vbYesNo, ) = vbNo Then
                pBar1.Visible = False
                Exit Function
            Else
                System.IO.File.Delete(xFile)
            End If
        End If

        'Escrever o ficheiro XML
        Dim writer As New XmlTextWriter(xFile, Encoding.UTF8)
        ' The Finally block closes the writer even when a table read or a number parse throws. The
        ' Catch block first closes every open table so the exclusive lock is released, then
        ' rethrows the original exception.
        Try
        With writer
            .Formatting = Formatting.Indented
            .Indentation = 4
            .WriteStartDocument(True)
            ' Prefixes are written literally in element names, and the namespaces are declared by
            ' hand through xmlns attributes instead of by the writer's namespace handling.
            .WriteStartElement("ns:StockFile")
            .WriteStartAttribute("xmlns:doc")
            mTaxSchema = "urn:schemas-basda-org:schema-extensions:documentation"
            .WriteValue(mTaxSchema)
            .WriteEndAttribute()

            .WriteStartAttribute("xmlns:ns")
            mTaxSchema = "urn:StockFile:PT_2_01"
            .WriteValue(mTaxSchema)
            .WriteEndAttribute()

            .WriteStartAttribute("xmlns:xsi")
            mTaxSchema = "http://www.w3.org/2001/XMLSchema-instance"
            .WriteValue(mTaxSchema)
            .WriteEndAttribute()

            'Header
            .WriteStartElement("ns:StockHeader")
            .WriteStartElement("ns:FileVersion")
            mVersao = "2_02"
            .WriteValue(mVersao)
            .WriteEndElement()

            .WriteStartElement("ns:TaxRegistrationNumber")
            .WriteValue(Trim(sContrib.Text))
            .WriteEndElement()

            .WriteStartElement("ns:FiscalYear")
            .WriteValue(sYearInv.Text)
            .WriteEndElement()

            .WriteStartElement("ns:EndDate")
            ' The end date is built by appending "-12-31" to the year text, so a year text Y gives
            ' "Y-12-31". The year text is not checked.
            .WriteValue(sYearInv.Text & "-12-31")
            .WriteEndElement()

            .WriteStartElement("ns:NoStock")
            ' WriteValue serializes the Boolean in XML form, so this element contains "false".
            .WriteValue(False)
            .WriteEndElement()

            ' Closes StockHeader. Stock elements follow as siblings of it under the root.
            .WriteEndElement()

            mInvfileExists = False
            mInvCancel = False

            ' The code assumes mTempFolder ends with a backslash. btnInventory_Click adds one if
            ' missing and builds this same table name.
            xInvFile = mTempFolder + "F" + "0000" + "IVX"
            ' The table is opened exclusively, and its rows are read in file order starting from
            ' the top.
            rsStocks = sx_Use(xInvFile, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            sx_GoTop()

            mY = 0
            Do While sx_Eof() = 0
                ' On every tenth row (0, 10, 20, ...), DoEvents pumps the message loop so a cancel
                ' click can run and set mInvCancel. Without it, the flag would not change until
                ' the loop had finished.
                If mY Mod 10 = 0 Then System.Windows.Forms.Application.DoEvents()
                mY += 1
                If mInvCancel = True Then mInvfileExists = True
                ' On cancel, the code closes all tables, logs the interruption and returns at
                ' once. The Finally block still closes the writer, so the file keeps the rows
                ' written so far. Because mInvfileExists is reset before returning, the message
                ' box after the loop is not reached on this path.
                If mInvfileExists = True Then
                    sx_CloseAll()
                    mTempFile = "***** Interrompido pelo Operador"
                    Call xWriterBox(mTempFile)
                    btnCancel.Visible = False
                    mInvfileExists = False
                    Exit Function
                End If

                mProductCategory = sx_GetString("CAT")
                mProductCode = Trim(sx_GetString("CODE"))
                mProductDescription = Trim(sx_GetString("DESCR"))
                mProductNumberCode = Trim(sx_GetString("EAN"))
                mUnitOfMeasure = Trim(sx_GetString("UNIT"))
                mQuant = Trim(sx_GetString("QUANT"))
                ' The PMC column is the unit value used for the closing value, even though it is
                ' read into mStockQuant.
                mStockQuant = Trim(sx_GetString("PMC"))
                ' Closing value is quantity times the PMC field, e.g. QUANT 12 and PMC 2.50000
                ' give 30. The parse throws on an empty or non-numeric string, which aborts the export
                ' partway.
                mClosingStockValue = Double.Parse(mQuant, CultureInfo.InvariantCulture) * Double.Parse(mStockQuant, CultureInfo.InvariantCulture)

                .WriteStartElement("ns:Stock")
                .WriteStartElement("ns:ProductCategory")
                .WriteString(mProductCategory)
                .WriteEndElement()

                .WriteStartElement("ns:ProductCode")
                .WriteString(Trim(mProductCode))
                .WriteEndElement()

                .WriteStartElement("ns:ProductDescription")
                .WriteString(Trim(mProductDescription))
                .WriteEndElement()

                ' An empty EAN falls back to the product code, so ProductNumberCode is filled
                ' whenever CODE is.
                If Len(Trim(mProductNumberCode)) = 0 Then
                    mProductNumberCode = mProductCode
                End If

                .WriteStartElement("ns:ProductNumberCode")
                .WriteString(Trim(mProductNumberCode))
                .WriteEndElement()

                .WriteStartElement("ns:ClosingStockQuantity")
                ' The quantity text is written exactly as read. By contrast, the value below is
                ' formatted with invariant culture, so 30 becomes "30" and 0.5 becomes "0.5".
                .WriteString(Trim(mQuant))
                .WriteEndElement()

                If Len(Trim(mUnitOfMeasure)) = 0 Then
                    mUnitOfMeasure = "UN"
                End If

                .WriteStartElement("ns:UnitOfMeasure")
                .WriteString(Trim(mUnitOfMeasure))
                .WriteEndElement()

                .WriteStartElement("ns:ClosingStockValue")
                .WriteString(Trim(Convert.ToString(mClosingStockValue, CultureInfo.InvariantCulture)))
                .WriteEndElement()

                .WriteEndElement() '  END Line element

                ' Moves to the next row. The loop ends once sx_Eof returns a nonzero value.
                sx_Skip(1)

            Loop

            sx_Close()

            ' Closes the root StockFile element that was opened before the header.
            .WriteEndElement()
            .WriteEndDocument()
            .Flush()
            .Close()
        End With
        Catch ex As Exception
            sx_CloseAll()
            Throw
        Finally
            writer.Close()
        End Try

        ' This is reached only if mInvfileExists is still True after the loop. The cancel path
        ' resets the flag before returning.
        If mInvfileExists = True Then
            MsgBox("Extracção interrompida pelo Operador", MsgBoxStyle.Information)
        End If

        btnCancel.Visible = False
    End Function

    ''' <summary>
    ''' Recreates the empty temporary table that xLoadInvXMLVal reads. It first deletes any existing
    ''' .DBF and its .CDX index, then defines the columns. mInvfile is the path without an
    ''' extension.
    ''' </summary>
    Public Function xCriaInvFile(ByRef mInvfile)

        Dim mUseOk

        System.IO.File.Delete(mInvfile & ".DBF")
        System.IO.File.Delete(mInvfile & ".CDX")

        ' This count must match the number of sx_CreateField calls below, which is seven.
        Dim mFieldNum As Integer = 7

        Dim rsNew = sx_CreateNew(mInvfile & ".DBF", "Tmp", SDEFOX, mFieldNum)

        sx_CreateField("CAT", "C", 1, 0)
        sx_CreateField("CODE", "C", 60, 0)
        sx_CreateField("DESCR", "C", 200, 0)
        sx_CreateField("EAN", "C", 60, 0)
        ' QUANT has no decimal places, so stored quantities are whole numbers. PMC keeps five
        ' decimals, for example 2.50000.
        sx_CreateField("QUANT", "N", 18, 0)
        sx_CreateField("UNIT", "C", 20, 0)
        sx_CreateField("PMC", "N", 18, 5)
        ' The structure is written to disk only by sx_CreateExec. sx_Close then releases the table
        ' so the export can later open it exclusively.
        sx_CreateExec()
        sx_Close()

    End Function

    ''' <summary>
    ''' Only sets the flag. The export loop notices it the next time it runs, which happens during
    ''' its DoEvents calls.
    ''' </summary>
    Private Sub btnCancelInv_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelInv.Click
        Dim mInvOk = True
        mInvCancel = True
        btnGeraInv.Enabled = True
    End Sub

    Private Sub rbPCFPRO_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbPCFPRO.CheckedChanged

        ' The two states are mirror images: checked shows Label33 and sExclude, and unchecked
        ' shows Label36 and sSelectInv.
        If rbPCFPRO.Checked = True Then
            Label33.Visible = True
            Label36.Visible = False
            sSelectInv.Visible = False
            sExclude.Visible = True
        Else
            Label33.Visible = False
            Label36.Visible = True
            sSelectInv.Visible = True
            sExclude.Visible = False
        End If
    End Sub

    Private Sub btnFechar_Click(sender As System.Object, e As System.EventArgs) Handles btnFechar.Click
        NicePanel3.Visible = False
    End Sub
    '################## XML part ############################################################

    Private Sub btnVerify_Click(sender As Object, e As EventArgs) Handles btnVerify.Click
        Dim myProcess As Process
        ' Writes a fixed heading to the log, appends the matching certificates, switches the view
        ' from the grid to the log, and then runs xVerificaDados.
        xWriterBox("Lista de Certificados da  Beldavel, Lda. SIN 999999990")

        xWriterBox("-------------------------------------------------------------")

        xVerifyCert()
        fg.Visible = False
        sLog.Visible = True
        sLog.BringToFront()

        xVerificaDados()

    End Sub

    Private Sub xVerifyCert()
        Dim mdate
        ' With no location given, this is the current user's personal store. OpenExistingOnly
        ' stops the store from being created if it is absent.
        Dim store As X509Store = New X509Store(StoreName.My)
        Try
            store.Open(OpenFlags.OpenExistingOnly)
            Dim coll As X509Certificate2Enumerator = store.Certificates.GetEnumerator()
            While coll.MoveNext()
                Dim cert As X509Certificate2 = coll.Current
                Dim nome = cert.SubjectName.Name
                ' The first ten characters of the culture-formatted expiry string are converted by
                ' Dranovik4.DTOS. The result is then compared as a string against a fixed cutoff.
                mdate = Dranovik4.DTOS(Mid(cert.GetExpirationDateString(), 1, 10))
                ' A certificate is logged only if its subject contains the fixed CN and the
                ' converted expiry is not earlier than the cutoff. Certificates that fail either
                ' check are skipped silently.
                If nome.ToString().Contains("CN=999999990") And mdate >= "20250401" Then
                    xWriterBox("Company ID  :" & "999999990")
                    xWriterBox("Start Date  :" & cert.GetEffectiveDateString())
                    xWriterBox("Expiry Date :" & cert.GetExpirationDateString())
                    xWriterBox("Issuer      :" & cert.Issuer)
                    xWriterBox("-------------------------------------------------------------")
                End If
            End While
        Finally
            ' The store is closed even if enumeration throws.
            store.Close()
        End Try
    End Sub

    Public Function xCheckExpiryDate()
        Dim psi As New ProcessStartInfo()

        ' The executable path depends on mEnvironment. In production it is built from mPrgFolder,
        ' which btnView_Click can overwrite.
        If mEnvironment = "Produção" Then
            psi.FileName = mPrgFolder + "\Beldavel\CaldaTix\openssl.exe"
            psi.WorkingDirectory = mPrgFolder + "\Beldavel\CaldaTix"
        Else
            psi.FileName = "E:\OpenSSL\bin\openssl.exe"
            psi.WorkingDirectory = "E:\OpenSSL\bin"
        End If
        psi.Arguments = "pkcs12 -in 999999990.cer -nodes | openssl x509 -noout -enddate"
        psi.WindowStyle = ProcessWindowStyle.Hidden
        Dim p As Process = Process.Start(psi)
        ' The call blocks the UI thread until the hidden process exits. Its output is not
        ' captured.
        p.WaitForExit()

    End Function

    Private Sub btnExtract_Click(sender As System.Object, e As System.EventArgs) Handles btnExtract.Click

        fg.Visible = False
        sLog.Visible = True
        sLog.BringToFront()

        xExtractData()

    End Sub
    ''' <summary>
    ''' Requires mSAFTFile to exist, then runs ValidateXML under a wait cursor. The outcome goes to
    ''' a message box and to the log.
    ''' </summary>
    Private Sub btnValida_Click(sender As System.Object, e As System.EventArgs) Handles btnValida.Click

        fg.Visible = False
        sLog.Visible = True
        sLog.BringToFront()

        fg.Visible = False

        Dim mFileExists

        ' Check file exists
        mFileExists = System.IO.File.Exists(mSAFTFile)

        If mFileExists = False Then
            MsgBox("Ficheiro não existe.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor

        xWriterBox("")
        xWriterBox("Validando XML contra o schema " & mSchemaFile & " - início...")
        xWriterBox("XML em " & mSAFTFile)
        xWriterBox("XSD em " & mSchemaFile)
        xWriterBox("")

        ' The default cursor is restored on both branches before the message box appears.
        If ValidateXML(mSAFTFile) = True Then
            Cursor = Cursors.Default
            mMsg = "O ficheiro XML foi validado com SUCESSO pelo o schema SAFTPT_1.04_01.xsd"
            MsgBox(mMsg, MsgBoxStyle.Information)
        Else
            Cursor = Cursors.Default
            mMsg = "O ficheiro XML CONTEM ERROS de acordo com o schema SAFTPT_1.04_01.xsd."
            MsgBox(mMsg, MsgBoxStyle.Critical)
        End If

        xWriterBox(mMsg)
    End Sub

    ''' <summary>
    ''' Returns True only when the whole file reads without an exception and no validation message
    ''' was raised. Calling Read to the end is what drives schema validation; the values read are
    ''' discarded.
    ''' </summary>
    Private Function ValidateXML(ByVal mInputFile As String) As Boolean
        Dim MyReader As XmlTextReader
        Dim MyValidator As XmlValidatingReader

        Dim mResp
        Try
        MyReader = New XmlTextReader(mInputFile)

        MyValidator = New XmlValidatingReader(MyReader)
        MyValidator.ValidationType = ValidationType.Schema
        ' Passing Nothing as the namespace makes the target namespace come from the schema file
        ' itself.
        MyValidator.Schemas.Add(Nothing, mSchemaFile)

        ' Set the validation event handler.
        AddHandler MyValidator.ValidationEventHandler, AddressOf ValidationCallBack

        ' Read XML data.
        mResp = True
        ' Resetting the flag before reading stops a failure from an earlier run from carrying
        ' over.
        mValidXml = True
        While MyValidator.Read()
            Dim val As String = MyValidator.Value
            Dim name As String = MyValidator.Name
        End While

        MyValidator.Close()
        Catch ex As Exception
            ' A missing file, malformed XML or an unreadable schema lands here. The error is
            ' logged and the result becomes False.
            xWriterBox(ex.Message)
            mResp = False
        Finally
            ' Closing the underlying reader here releases the file handle even if the validator
            ' was never built.
            If MyReader IsNot Nothing Then MyReader.Close()
        End Try
        If mValidXml = False Then mResp = False
        Return mResp

    End Function

    ''' <summary>
    ''' Every validation message, warning or error, marks the file invalid. The message is then
    ''' shortened by removing the namespace URN and one phrase, duplicate-key wording is replaced
    ''' with simpler text, and the result is logged.
    ''' </summary>
    Private Sub ValidationCallBack(ByVal sender As Object, ByVal args As ValidationEventArgs)
        mValidXml = False
        Dim mMessage = args.Message
        mMessage = mMessage.Replace("urn:OECD:StandardAuditFile-Tax:PT_1.04_01", "")
        mMessage = mMessage.Replace("no espaço de nome", "")
        mMessage = mMessage.Replace("Existe uma sequência de chaves duplicada", "Existem códigos duplicados")
        mMessage = mMessage.Replace("A sequência de chaves", "O código")

        Dim mLinha

        xWriterBox(mMessage + " " + mLinha)
    End Sub


    ''' <summary>
    ''' Requires mSAFTFile to exist. If the external viewer is installed, the file is opened in it.
    ''' Otherwise the user is offered its installer, launched through WScript.Shell.
    ''' </summary>
    Private Sub btnView_Click(sender As System.Object, e As System.EventArgs) Handles btnView.Click
        Dim mFileExists

        ' Check file exists
        mFileExists = System.IO.File.Exists(mSAFTFile)

        If mFileExists = False Then
            MsgBox("Ficheiro SAFT para o mês/ano indicados não existe." & vbCrLf & "Por favor, use a opção EXTRAI antes de tentar VISUALIZA.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' This overwrites the shared mPrgFolder, which xCheckExpiryDate uses for its production
        ' path.
        mPrgFolder = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)


        Dim mXMLPATH As String = mPrgFolder + "\LovettSoftware\XmlNotepad\XmlNotepad.exe"
        Dim mY
        If System.IO.File.Exists(mXMLPATH) = False Then
            If MsgBox("Microsoft XML Notepad parece não estar instalado neste PC. Quer instalar este programa agora?", MsgBoxStyle.YesNo) <> vbNo Then
                mY = "https://lovettsoftwarestorage.blob.core.windows.net/downloads/XmlNotepad/XmlNotepad.application"
                CreateObject("WScript.Shell").Run("""" & mY & """")
            Else
                Exit Sub
            End If
        Else
            Process.Start(mXMLPATH, mSAFTFile)
        End If
    End Sub
    ''' <summary>
    ''' Shows the inventory panel and loads twelve inventory names from the fPCFCNF2 configuration
    ''' table. Each name is prefixed with a letter from A to L, and a default year and output path
    ''' are set.
    ''' </summary>
    Private Sub btnInventory_Click(sender As System.Object, e As System.EventArgs) Handles btnInventory.Click

        Dim xsInvA
        Dim xsInvB
        Dim xsInvC
        Dim xsInvD
        Dim xsInvE
        Dim xsInvF
        Dim xsInvG
        Dim xsInvH
        Dim xsInvI
        Dim xsInvJ
        Dim xsInvK
        Dim xsInvL
        Dim xInvFile

        '### Preparar matrícula de Inventário
        NicePanel3.BringToFront()
        NicePanel3.Visible = True
        btnGeraInv.Enabled = True
        btnCancelInv.Enabled = False

        Label33.Visible = False
        Label36.Visible = True
        sSelectInv.Visible = True
        sExclude.Visible = False

        sSelectInv.Items.Clear()

        xSAFT_USE(fPCFCNF2, "SHARE")
        sx_GoTop()

        xsInvA = "A " & sx_GetString("R_INV01_NM")

        xsInvB = "B " & sx_GetString("R_INV02_NM")

        xsInvC = "C " & sx_GetString("R_INV03_NM")

        xsInvD = "D " & sx_GetString("R_INV04_NM")

        xsInvE = "E " & sx_GetString("R_INV05_NM")

        xsInvF = "F " & sx_GetString("R_INV06_NM")

        xsInvG = "G " & sx_GetString("R_INV07_NM")

        xsInvH = "H " & sx_GetString("R_INV08_NM")

        xsInvI = "I " & sx_GetString("R_INV09_NM")

        xsInvJ = "J " & sx_GetString("R_INV10_NM")

        xsInvK = "K " & sx_GetString("R_INV11_NM")

        xsInvL = "L " & sx_GetString("R_INV12_NM")

        sx_Close()

        ' A blank name gives "A " plus nothing, which trims to "A", so the default label is used.
        ' A stored name such as "Loja" gives "A Loja" and is kept.
        If Trim(xsInvA) = "A" Then xsInvA = "A Inventário 1"
        If Trim(xsInvB) = "B" Then xsInvB = "B Inventário 2"
        If Trim(xsInvC) = "C" Then xsInvC = "C Inventário 3"
        If Trim(xsInvD) = "D" Then xsInvD = "D Inventário 4"
        If Trim(xsInvE) = "E" Then xsInvE = "E Inventário 5"
        If Trim(xsInvF) = "F" Then xsInvF = "F Inventário 6"
        If Trim(xsInvG) = "G" Then xsInvG = "G Inventário 7"
        If Trim(xsInvH) = "H" Then xsInvH = "H Inventário 8"
        If Trim(xsInvI) = "I" Then xsInvI = "I Inventário 9"
        If Trim(xsInvJ) = "J" Then xsInvJ = "J Inventário 10"
        If Trim(xsInvK) = "K" Then xsInvK = "K Inventário 11"
        If Trim(xsInvL) = "L" Then xsInvL = "L Inventário 12"


        sSelectInv.Items.Add(Trim(xsInvA))
        sSelectInv.Items.Add(Trim(xsInvB))
        sSelectInv.Items.Add(Trim(xsInvC))
        sSelectInv.Items.Add(Trim(xsInvD))
        sSelectInv.Items.Add(Trim(xsInvE))
        sSelectInv.Items.Add(Trim(xsInvF))
        sSelectInv.Items.Add(Trim(xsInvG))
        sSelectInv.Items.Add(Trim(xsInvH))
        sSelectInv.Items.Add(Trim(xsInvI))
        sSelectInv.Items.Add(Trim(xsInvJ))
        sSelectInv.Items.Add(Trim(xsInvK))
        sSelectInv.Items.Add(Trim(xsInvL))

        ' Guarantees the trailing backslash that xLoadInvXMLVal relies on when it builds the table
        ' path.
        If Microsoft.VisualBasic.Right(mTempFolder, 1) <> "\" Then mTempFolder += "\"  'Completa o caminho com "\" caso o utilizador se tenha esquecido
        xInvFile = mTempFolder + "F" + "0000" + "IVX" 'para cobrir todos os casos

        ' Defaults to the previous calendar year: if the current year is N, the field shows N-1.
        ' The number is converted to text implicitly.
        sYearInv.Text = Date.Now().Year - 1
        Dim mY
        Dim xFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        ' The default file goes to the Documents folder and is named from the chosen year.
        sInvFileName.Text = xFolder + "\Inventario_" & sYearInv.Text & "_" & Trim(mY) + ".xml"

    End Sub

    ''' <summary>
    ''' Looks for the browser executable at the 32-bit install path, then at the 64-bit path, and
    ''' gives up with a message if neither exists. Otherwise it opens the tax authority's invoice
    ''' site.
    ''' </summary>
    Private Sub btneFactura_Click(sender As System.Object, e As System.EventArgs) Handles btneFactura.Click

        Dim mEdge = "C:\Program Files (x86)\Microsoft\Edge\Application\msedge.exe"
        If Not System.IO.File.Exists(mEdge) Then
            mEdge = "C:\Program Files\Microsoft\Edge\Application\msedge.exe"
            If Not System.IO.File.Exists(mEdge) Then
                MsgBox("O Microsoft Edge parece não estar instalado neste computador!")
                Exit Sub
            End If
        End If

        Dim mURL = " https://faturas.portaldasfinancas.gov.pt/home.action"
        Process.Start(mEdge, mURL)

    End Sub

    Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click
        ' Disposing the form closes it and releases its resources without going through a separate
        ' close step.
        Me.Dispose()
    End Sub

End Class
