' Exports year-end stock from a temporary table to an indented UTF-8 XML file, validates XML
' files, and runs the form's toolbar and inventory-panel handlers. xCriaInvFile creates the empty
' table. xLoadInvXMLVal walks its records in order and writes one Stock element per record. While
' it runs, Application.DoEvents keeps the window responsive, and the loop stops early when the
' shared mStop flag is set. ValidateXML and ValidationCallBack share the mSuccess and mXmlVal
' fields, so the callback can mark the run as failed and add context to each message it logs
' through xWriterBox.
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.IO
Imports System.Xml
Imports System.Xml.Schema
Imports Apollo.ApolloAPI

Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the header from the typed year and mUContrib, then one Stock element per record of
    ''' mInvFile. mInvFile must already be filled; btnInventory_Click sets its path.
    ''' </summary>
    Public Function xLoadInvXMLVal()

        btnCancel.Visible = True

        Dim mDocFolder As String
        mDocFolder = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

        Dim mXmlFile As String
        mXmlFile = Trim(sInvFileName.Text)

        ' mSchemaFile is a shared field, and btnValida_Click later shows this path in its log.
        mSchemaFile = mDocFolder & "\Inventario_2_01.xsd"

        Dim mVersion, mContrato, mYear, mProdCat, mProdCode, mProdName, mEan, mUnit, mQt, mPVP As Object
        Dim mTotal
        Dim retval

        'Começa o ficheiro...

        If System.IO.File.Exists(mXmlFile) = True Then
            ' Answering No leaves the existing file untouched and exits before any writer is
            ' created.
            If MsgBox("Ficheiro já existe. Escreve por cima?", MsgBoxStyle.YesNo, mSystem) = MsgBoxResult.No Then
                pBar1.Visible = False
                GoTo xExit
            Else
                System.IO.File.Delete(mXmlFile)
            End If
        End If

        Dim writer As New XmlTextWriter(mXmlFile, Encoding.UTF8)

        writer.Formatting = Formatting.Indented
        writer.Indentation = 4

        ' Passing True marks the declaration as standalone="yes".
        writer.WriteStartDocument(True)

        ' Prefixes are written as part of each name, and the xmlns attributes below declare them
        ' on the root element.
        writer.WriteStartElement("ns:StockFile")

        writer.WriteStartAttribute("xmlns:doc")
        mVersion = "urn:schemas-basda-org:schema-extensions:documentation"
        writer.WriteValue(mVersion)
        writer.WriteEndAttribute()

        writer.WriteStartAttribute("xmlns:ns")
        mVersion = "urn:StockFile:PT_2_01"
        writer.WriteValue(mVersion)
        writer.WriteEndAttribute()

        writer.WriteStartAttribute("xmlns:xsi")
        mVersion = "http://www.w3.org/2001/XMLSchema-instance"
        writer.WriteValue(mVersion)
        writer.WriteEndAttribute()

        'Escreve o Header do Inventário

        writer.WriteStartElement("ns:StockHeader")

        writer.WriteStartElement("ns:FileVersion")
        writer.WriteValue("2_02")
        writer.WriteEndElement()


        writer.WriteStartElement("ns:TaxRegistrationNumber")
        writer.WriteValue(mUContrib)
        writer.WriteEndElement()

        writer.WriteStartElement("ns:FiscalYear")
        writer.WriteValue(sYearInv.Text)
        writer.WriteEndElement()

        writer.WriteStartElement("ns:EndDate")
        ' EndDate is the year text with -12-31 appended, and the year is not checked here.
        writer.WriteValue(sYearInv.Text & "-12-31")
        writer.WriteEndElement()

        writer.WriteStartElement("ns:NoStock")
        ' NoStock is always written as False.
        writer.WriteValue(False)
        writer.WriteEndElement()

        writer.WriteEndElement()

        mStop = False
        ' The table is opened exclusively under the alias Temp and read from its first record.
        retval = sx_Use(mInvFile, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_GoTop()

        i = 0

        While sx_Eof() = 0

            ' The check runs before the increment, so messages are pumped before records 1, 11, 21
            ' and so on. This is the only point where a click that sets mStop can be handled.
            If i Mod 10 = 0 Then
                Application.DoEvents()
            End If

            i += 1

            ' On cancel, all open tables are closed, the interruption is logged, and mStop is
            ' reset so the next run starts clear. The jump skips the remaining XML output.
            If mStop = True Then
                sx_CloseAll()
                retval = "***** Interrompido pelo Operador"
                Call xWriterBox(retval)
                btnCancel.Visible = False
                mStop = False
                GoTo xExit2
            End If

            ' CAT is a one-character field and is written without trimming.
            mProdCat = sx_GetString("CAT")
            mProdCode = Trim(sx_GetString("CODE"))
            mProdName = Trim(sx_GetString("DESCR"))
            mEan = Trim(sx_GetString("EAN"))
            mUnit = Trim(sx_GetString("UNIT"))
            mQt = sx_GetDouble("QUANT")
            mPVP = sx_GetDouble("PMC")

            ' Stock value is quantity times PMC, e.g. 12 × 2.5 = 30.
            mTotal = CDbl(mQt) * CDbl(mPVP)

            writer.WriteStartElement("ns:Stock")

            'Escrever o InventoryType

            writer.WriteStartElement("ns:ProductCategory")
            ' WriteString escapes markup characters found in the field text.
            writer.WriteString(mProdCat)
            writer.WriteEndElement()

            'Escrever o ProductCode

            writer.WriteStartElement("ns:ProductCode")
            writer.WriteString(Trim(mProdCode))
            writer.WriteEndElement()

            'Escrever o ProductDescription

            writer.WriteStartElement("ns:ProductDescription")
            writer.WriteString(Trim(mProdName))
            writer.WriteEndElement()

            'Escrever o ProductNumberCode

            If Len(Trim(mEan)) = 0 Then
                ' A blank EAN falls back to the product code, so ProductNumberCode stays empty
                ' only if both are blank.
                mEan = mProdCode
            End If

            writer.WriteStartElement("ns:ProductNumberCode")
            writer.WriteString(Trim(mEan))
            writer.WriteEndElement()

            'Escrever o ClosingStockQUantity

            writer.WriteStartElement("ns:ClosingStockQuantity")
            ' Trim turns the Double into text using the current culture's number format.
            writer.WriteString(Trim(mQt))
            writer.WriteEndElement()

            'Escrever o Unit OfMeasure

            If Len(Trim(mUnit)) = 0 Then
                ' A blank unit is written as UN.
                mUnit = "UN"
            End If
            writer.WriteStartElement("ns:UnitOfMeasure")
            writer.WriteString(Trim(mUnit))
            writer.WriteEndElement()

            'Escrever o ClosingStockValue

            writer.WriteStartElement("ns:ClosingStockValue")
            writer.WriteString(Trim(mTotal))
            writer.WriteEndElement()

            ' Closes this record's ns:Stock element.
            writer.WriteEndElement()

            ' Moves to the next record; the loop ends when sx_Eof returns nonzero.
            sx_Skip(1)
        End While

        sx_Close()

        ' Closes the ns:StockFile root once every record has been written.
        writer.WriteEndElement()

        writer.WriteEndDocument()

        writer.Flush()

        writer.Close()

        If mStop = True Then
            MsgBox("Extracção interrompida pelo Operador", MsgBoxStyle.Information, mSystem)
        End If

        btnCancel.Visible = False

' xExit2 is reached after a cancel and xExit after declining the overwrite; both end the function.
xExit2:

xExit:

    End Function

    ''' <summary>
    ''' Rebuilds an empty table with exactly the fields that xLoadInvXMLVal reads. Any old .DBF and
    ''' its .CDX index are deleted first. The argument is a path without an extension.
    ''' </summary>
    Public Function xCriaInvFile(ByRef mInvfile) As Object

        System.IO.File.Delete(mInvfile & ".DBF")
        System.IO.File.Delete(mInvfile & ".CDX")

        Dim sx_elem_len As Integer
        Dim retval

        sx_elem_len = 7

        retval = sx_CreateNew(mInvfile & ".DBF", "Tmp", SDEFOX, sx_elem_len)
        sx_CreateField("CAT", "C", 1, 0)
        sx_CreateField("CODE", "C", 60, 0)
        sx_CreateField("DESCR", "C", 200, 0)
        sx_CreateField("EAN", "C", 60, 0)
        ' QUANT has no decimals, so quantities are stored as whole numbers. PMC keeps five
        ' decimals.
        sx_CreateField("QUANT", "N", 18, 0)
        sx_CreateField("UNIT", "C", 20, 0)
        sx_CreateField("PMC", "N", 18, 5)
        sx_CreateExec()
        sx_Close()

    End Function

    ''' <summary>
    ''' Sets lCancel, not the mStop flag that the XML export loop checks, and makes generation
    ''' available again.
    ''' </summary>
    Private Sub btnCancelInv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelInv.Click
        lCancel = True
        btnGeraInv.Enabled = True
    End Sub

    ''' <summary>
    ''' Switches between two input modes: the sSelectInv list with Label36, or the sExclude field
    ''' with Label33.
    ''' </summary>
    Private Sub rbPCFPRO_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbPCFPRO.CheckedChanged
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

    Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        NicePanel3.Visible = False
    End Sub

    ''' <summary>
    ''' Writes a header to the log, lists matching certificates, brings the log view forward, and
    ''' then runs xVerificaDados.
    ''' </summary>
    Private Sub btnVerify_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVerify.Click

        xWriterBox("Lista de Certificados da  Beldavel, Lda. SIN 500000000")
        xWriterBox("-------------------------------------------------------------")

        xVerifyCert()

        fg.Visible = False

        sLog.Visible = True
        sLog.BringToFront()

        Call xVerificaDados()

    End Sub

    ''' <summary>
    ''' Lists certificates from the current user's personal store whose subject has a fixed CN and
    ''' whose converted expiry passes a fixed threshold.
    ''' </summary>
    Private Sub xVerifyCert()

        Dim mExpiryDate

        Dim store As New X509Store(StoreName.My)
        Try
            ' OpenExistingOnly makes Open fail rather than create the store. The Finally block
            ' closes the store in either case.
            store.Open(OpenFlags.OpenExistingOnly)

            For Each x509 As X509Certificate2 In store.Certificates

                Dim mSubject As String
                mSubject = x509.SubjectName.Name

                ' Only the first ten characters of the expiration string go to DTOS. The result is
                ' then compared as text, so the order is string order.
                mExpiryDate = DTOS(Mid(x509.GetExpirationDateString, 1, 10))

                ' Because this is And, not AndAlso, both conditions are evaluated for every
                ' certificate.
                If mSubject.ToString.Contains("CN=500000000") = True And mExpiryDate >= "20250401" Then
                    xWriterBox("Company ID  :" & "500000000")
                    xWriterBox("Start Date  :" & x509.GetEffectiveDateString)
                    xWriterBox("Expiry Date :" & x509.GetExpirationDateString)
                    xWriterBox("Issuer      :" & x509.Issuer)
                    xWriterBox("-------------------------------------------------------------")
                End If
            Next
        Finally
            store.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Runs openssl hidden, taken from the install folder under mPrgFolder in production or from a
    ''' fixed folder otherwise, and blocks until it exits. Its output is not read here.
    ''' </summary>
    Public Function xCheckExpiryDate()
        Dim p1 As New ProcessStartInfo
        If mEnvironment = "Produção" Then
            p1.FileName = mPrgFolder & "\Beldavel\CaldaTix\openssl.exe"
            p1.WorkingDirectory = mPrgFolder & "\Beldavel\CaldaTix"
        Else
            p1.FileName = "E:\OpenSSL\bin\openssl.exe"
            p1.WorkingDirectory = "E:\OpenSSL\bin"
        End If
        p1.Arguments = "pkcs12 -in 500000000.cer -nodes | openssl x509 -noout -enddate"
        p1.WindowStyle = ProcessWindowStyle.Hidden
        Process.Start(p1).WaitForExit()

    End Function

    ''' <summary>
    ''' Shows the log instead of the grid before xExtractData writes to it.
    ''' </summary>
    Private Sub btnExtract_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExtract.Click

        fg.Visible = False

        sLog.Visible = True
        sLog.BringToFront()

        Call xExtractData()

    End Sub

    ''' <summary>
    ''' Validates the file at mSAFTFile and reports the result in a message box and in the log. A
    ''' missing file stops the handler before anything is logged.
    ''' </summary>
    Private Sub btnValida_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnValida.Click

        fg.Visible = False
        sLog.Visible = True
        sLog.BringToFront()

        Dim msg
        fg.Visible = False

        If System.IO.File.Exists(mSAFTFile) = False Then
            MsgBox("Ficheiro não existe.", MsgBoxStyle.Critical, mSystem)
            GoTo xExit
        End If

        Me.Cursor = Cursors.WaitCursor

        Call xWriterBox("")
        Call xWriterBox("Validando XML contra o schema " & mSchemaFile & " - início...")

        Call xWriterBox("XML em " & mSAFTFile)
        Call xWriterBox("XSD em " & mSchemaFile)
        Call xWriterBox("")

        ' The wait cursor is restored in both branches before the message box appears.
        If ValidateXML(mSAFTFile) = True Then

            Me.Cursor = Cursors.Default

            msg = "O ficheiro XML foi validado com SUCESSO pelo o schema SAFTPT_1.04_01.xsd"
            MsgBox(msg, MsgBoxStyle.Information, mSystem)
        Else

            Me.Cursor = Cursors.Default

            msg = "O ficheiro XML CONTEM ERROS de acordo com o schema SAFTPT_1.04_01.xsd."
            MsgBox(msg, MsgBoxStyle.Critical, mSystem)
        End If

        ' The same result text goes to the log after the box is closed.
        Call xWriterBox(msg)

xExit:

    End Sub

    ''' <summary>
    ''' Reads the whole file through a validating reader. Schema errors arrive through
    ''' ValidationCallBack and do not stop the read; they only clear mSuccess.
    ''' </summary>
    Private Function ValidateXML(ByVal mInputFile As String) As Boolean

        Dim objReader As New XmlTextReader(mInputFile)
        Dim objXmlValReader As New XmlValidatingReader(objReader)
        ' With DTD processing prohibited, a document containing a DTD throws, and the exception is
        ' handled by the Catch below.
        objReader.DtdProcessing = DtdProcessing.Prohibit
        Dim mXmlName As String
        'Specify the handler for validation errors

        AddHandler objXmlValReader.ValidationEventHandler, AddressOf ValidationCallBack

        ' mSuccess is reset before reading because the callback can only set it to False.
        mSuccess = True

        ' A malformed file makes Read throw: the error is logged, the file reported as invalid and
        ' the reader closed.
        Try
            Do While objXmlValReader.Read()
                ' mXmlVal keeps the last node value read, so the callback can append it to each
                ' error as context.
                mXmlVal = objXmlValReader.Value
                mXmlName = objXmlValReader.Name
            Loop
        Catch ex As Exception
            Call xWriterBox(ex.Message)
            mSuccess = False
        Finally
            objXmlValReader.Close()
        End Try

        Return mSuccess

    End Function

    ''' <summary>
    ''' Marks the validation as failed and logs a shortened message. It removes a namespace string
    ''' and a phrase, and rewrites duplicate-key wording into wording about duplicate codes.
    ''' </summary>
    Private Sub ValidationCallBack(ByVal sender As Object, _
        ByVal args As System.Xml.Schema.ValidationEventArgs)

        mSuccess = False

        Dim msg

        msg = args.Message

        msg = msg.Replace("urn:OECD:StandardAuditFile-Tax:PT_1.04_01", "")
        msg = msg.Replace("no espaço de nome", "")
        msg = msg.Replace("Existe uma sequência de chaves duplicada", "Existem códigos duplicados")
        msg = msg.Replace("A sequência de chaves", "O código")

        Call xWriterBox(msg + " " + mXmlVal)

    End Sub

    Private Sub btnView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnView.Click

        If System.IO.File.Exists(mSAFTFile) = False Then
            MsgBox("Ficheiro SAFT para o mês/ano indicados não existe." & vbCrLf & "Por favor, use a opção EXTRAI antes de tentar VISUALIZA.", MsgBoxStyle.Critical, mSystem)
            GoTo xExit
        End If

        ' This overwrites the shared mPrgFolder, which xCheckExpiryDate also uses to build its
        ' production path.
        mPrgFolder = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)

        Dim mFileXmlNotePad As String
        Dim mDownLoadURL

        Dim mXmlNotePadProcess As Object

        mFileXmlNotePad = mPrgFolder & "\LovettSoftware\XmlNotepad\XmlNotepad.exe"

        ' If the viewer is not at its expected path, the user can open its download page through
        ' the shell. Otherwise mSAFTFile is opened in the viewer.
        If System.IO.File.Exists(mFileXmlNotePad) = False Then

            Dim mMsg As Object = MsgBox("Microsoft XML Notepad parece não estar instalado neste PC. Quer instalar este programa agora?", MsgBoxStyle.YesNo, mSystem)

            If mMsg = MsgBoxResult.No Then
                GoTo xExit
            End If

            mDownLoadURL = "https://lovettsoftwarestorage.blob.core.windows.net/downloads/XmlNotepad/XmlNotepad.application"
            CreateObject("WScript.Shell").Run("""" & mDownLoadURL & """")

        Else

            mXmlNotePadProcess = Process.Start(mFileXmlNotePad, mSAFTFile)

        End If

xExit:

    End Sub

    ''' <summary>
    ''' Opens the inventory panel in list mode and fills sSelectInv with twelve titles from the
    ''' configuration table. It also sets the temp table path, the default year and the output file
    ''' name.
    ''' </summary>
    Private Sub btnInventory_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInventory.Click

        NicePanel3.BringToFront()
        NicePanel3.Visible = True
        btnGeraInv.Enabled = True
        btnCancelInv.Enabled = False
        Label33.Visible = False
        Label36.Visible = True
        sSelectInv.Visible = True
        sExclude.Visible = False
        sSelectInv.Items.Clear()

        ' The configuration table is opened shared and only its first record is read.
        xSAFT_USE(fPCFCNF2, "SHARE")
        sx_GoTop()

        Dim mTitle01

        mTitle01 = "A " & sx_GetString("R_INV01_NM")
        Dim mTitle02 = "B " & sx_GetString("R_INV02_NM")
        Dim mTitle03 = "C " & sx_GetString("R_INV03_NM")
        Dim mTitle04 = "D " & sx_GetString("R_INV04_NM")
        Dim mTitle05 = "E " & sx_GetString("R_INV05_NM")
        Dim mTitle06 = "F " & sx_GetString("R_INV06_NM")
        Dim mTitle07 = "G " & sx_GetString("R_INV07_NM")
        Dim mTitle08 = "H " & sx_GetString("R_INV08_NM")
        Dim mTitle09 = "I " & sx_GetString("R_INV09_NM")
        Dim mTitle10 = "J " & sx_GetString("R_INV10_NM")
        Dim mTitle11 = "K " & sx_GetString("R_INV11_NM")
        Dim mTitle12 = "L " & sx_GetString("R_INV12_NM")

        sx_Close()

        ' A blank stored name leaves just the letter. For example, a blank R_INV03_NM gives "C ",
        ' which trims to "C" and becomes "C Inventário 3".
        If Trim(mTitle01) = "A" Then
            mTitle01 = "A Inventário 1"
        End If

        If Trim(mTitle02) = "B" Then
            mTitle02 = "B Inventário 2"
        End If

        If Trim(mTitle03) = "C" Then
            mTitle03 = "C Inventário 3"
        End If

        If Trim(mTitle04) = "D" Then
            mTitle04 = "D Inventário 4"
        End If

        If Trim(mTitle05) = "E" Then
            mTitle05 = "E Inventário 5"
        End If

        If Trim(mTitle06) = "F" Then
            mTitle06 = "F Inventário 6"
        End If

        If Trim(mTitle07) = "G" Then
            mTitle07 = "G Inventário 7"
        End If

        If Trim(mTitle08) = "H" Then
            mTitle08 = "H Inventário 8"
        End If

        If Trim(mTitle09) = "I" Then
            mTitle09 = "I Inventário 9"
        End If

        If Trim(mTitle10) = "J" Then
            mTitle10 = "J Inventário 10"
        End If

        If Trim(mTitle11) = "K" Then
            mTitle11 = "K Inventário 11"
        End If

        If Trim(mTitle12) = "L" Then
            mTitle12 = "L Inventário 12"
        End If

        sSelectInv.Items.Add(Trim(mTitle01))
        sSelectInv.Items.Add(Trim(mTitle02))
        sSelectInv.Items.Add(Trim(mTitle03))
        sSelectInv.Items.Add(Trim(mTitle04))
        sSelectInv.Items.Add(Trim(mTitle05))
        sSelectInv.Items.Add(Trim(mTitle06))
        sSelectInv.Items.Add(Trim(mTitle07))
        sSelectInv.Items.Add(Trim(mTitle08))
        sSelectInv.Items.Add(Trim(mTitle09))
        sSelectInv.Items.Add(Trim(mTitle10))
        sSelectInv.Items.Add(Trim(mTitle11))
        sSelectInv.Items.Add(Trim(mTitle12))

        ' Adding the trailing backslash keeps the folder and the F0000IVX table name from running
        ' together.
        If Microsoft.VisualBasic.Right(mTempFolder, 1) <> "\" Then
            mTempFolder = mTempFolder & "\"
        End If

        mInvFile = mTempFolder & "F0000IVX"

        ' The default year is the previous calendar year.
        sYearInv.Text = CStr(CDbl(System.DateTime.Today.Year) - 1)

        Dim mDocFolder As String
        mDocFolder = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)


        ' The output file goes in Documents and is named from the year and mUContrib. It is built
        ' only once here, so changing the year afterwards does not rename it.
        sInvFileName.Text = mDocFolder & "\Inventario_" & sYearInv.Text & "_" & Trim(mUContrib) & ".xml"


    End Sub

    ''' <summary>
    ''' Tries the 32-bit Edge path and then the 64-bit one, and opens the tax portal page only if
    ''' one of them exists.
    ''' </summary>
    Private Sub btneFactura_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btneFactura.Click

        Dim Display As Object

        Dim mFactFEFile
        mFactFEFile = "C:\Program Files (x86)\Microsoft\Edge\Application\msedge.exe"
        If System.IO.File.Exists(mFactFEFile) = False Then
            mFactFEFile = "C:\Program Files\Microsoft\Edge\Application\msedge.exe"
            If System.IO.File.Exists(mFactFEFile) = False Then
                MsgBox("O Microsoft Edge parece não estar instalado neste computador!")
                Exit Sub
            End If
        End If

        Display = " https://faturas.portaldasfinancas.gov.pt/home.action"
        Process.Start(mFactFEFile, Display)

    End Sub

    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

End Class
