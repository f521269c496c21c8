' Loads the company configuration into the form, sets a default reporting period and output file
' name, and writes the SAF-T (PT) XML audit file for that period. Form load reads two
' configuration records, copies the XSD schema into the user's Documents folder when it is
' missing, and prepares the grid and panels. Changing the year recomputes the period and file name
' the same way load does. xExtractData rebuilds the name from the chosen dates, then writes
' Header, MasterFiles and SourceDocuments through helper routines that share one XmlTextWriter.
' GetXMLData and GetXMLData2 call each other to turn an XML tree into grid rows, which a
' double-click or Enter collapses or expands.
Imports Apollo.ApolloAPI
Imports System.Xml
Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each configuration record is read only between its xSAFT_USE call and the following
    ''' sx_Close, so reads of a record stay inside that pair. mTipodeCalculo and mDec are kept in
    ''' fields for later code. mDec is the Val of R_DEC, so a non-numeric setting gives 0.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Sistema Lasernet 7.3.3 (07/Julho/2025) - Extração de Dados para o SAF-T/PT versão 1_04.01"
        mSAFTVersion = "7.3.3"
        Dim mDemo As Object = False
        System.Windows.Forms.Application.DoEvents()
        xGetConfiguration()
        xSAFT_USE(fPCFCNF, "SHARE")
        Dim mCountry As Object = sx_GetString("R_COUNTRY")
        Dim mCompany1 As Object = Trim(sx_GetString("R_COMPANY1"))
        Dim mSigla As Object = Trim(sx_GetString("R_SIGLA"))
        Dim mContrib As Object = Trim(sx_GetString("R_CONTRIB"))
        sCompany1.Text = mCompany1
        sCompany2.Text = sx_GetString("R_COMPANY2")
        sSigla.Text = mSigla
        sContrib.Text = mContrib
        sAddr1.Text = sx_GetString("R_ADDR_1")
        sAddr2.Text = sx_GetString("R_ADDR_2")
        sAddr3.Text = sx_GetString("R_ADDR_3")
        sPhones.Text = sx_GetString("R_PHONES")
        sEmail.Text = sx_GetString("R_EMAIL")
        sFax.Text = sx_GetString("R_FAX")
        sCapital.Text = sx_GetDouble("R_CAPITAL")
        sCapMoe.Text = sx_GetString("R_CAP_MOE")
        sReg1.Text = sx_GetString("R_REG_1")
        sReg2.Text = sx_GetString("R_REG_2")
        mTipodeCalculo = sx_GetString("R_CALC_TP")
        mDec = Val(sx_GetString("R_DEC"))
        sx_Close()
        xSAFT_USE(fPCFCNF2, "SHARE")
        sCity.Text = sx_GetString("R_CITY")
        sPostal.Text = sx_GetString("R_POSTAL")
        sWebsite.Text = sx_GetString("R_WEBSITE")
        sSaftId.Text = sx_GetString("R_SAFTID")
        mEcoProd = Trim(sx_GetString("R_ECOPROD"))
        sx_Close()
        ' The Documents folder in mUSR holds both the schema copy and the output XML file.
        Dim mUSR As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        mSchemaFile = mUSR + "\SAFTPT_1.04_01.XSD"
        ' The schema is copied from the LaserWin folder under Program Files only when it is absent
        ' from Documents.
        If System.IO.File.Exists(mSchemaFile) = False Then
            mPrgFolder = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
            System.IO.File.Copy(mPrgFolder + "\Beldavel\LaserWin\SAFTPT_1.04_01.XSD", mSchemaFile, True)
        End If
        sFich.Text = mSAFTFile
        ' Monthly mode is switched on before the branch, so the period defaults to the whole
        ' previous month.
        cbMensal.Checked = True
        If cbMensal.Checked = False Then
            sAno.Text = DateTime.Today.Year
            sDt1.Value = "01/01/" + sAno.Text
            sDt2.Value = DateTime.Today
        Else
            ' Example: if today is in March, the first day is March 1. The start is then February
            ' 1 and the end is the day before March 1, so month length and leap years come from
            ' Date arithmetic. sAno takes its year from the start date, which in January is the
            ' previous year.
            Dim mFirstDayOfCurrentMonth = New Date(DateTime.Today.Year, DateTime.Today.Month, 1)
            Dim mFirstDayOfPreviousMonth = mFirstDayOfCurrentMonth.AddMonths(-1)
            Dim mLastDayOfPreviousMonth = mFirstDayOfCurrentMonth.AddDays(-1)
            sDt1.Format = DateTimePickerFormat.Custom
            sDt1.CustomFormat = "dd/MM/yyyy"
            sDt1.Value = mFirstDayOfPreviousMonth
            sDt2.Value = mLastDayOfPreviousMonth
            Dim x = CDate(sDt1.Text).Year
            sAno.Text = x.ToString
        End If
        xSAFT_DTOS(sDt1.Value)
        xSAFT_DTOS(sDt2.Value)
        If cbMensal.Checked = True Then
            ' Adding 100 and taking two characters from position 2 pads the month: month 3 gives
            ' "103" and then "03", so the name has the year followed by a two-digit month.
            Dim mM2 = Mid((sDt1.Value.Month + 100).ToString, 2, 2)
            Dim mAno2 = sDt1.Value.Year.ToString + mM2
            mSAFTFile = mUSR + "\SAF_" + Trim(mContrib) + "_" + mAno2 + ".xml"
        Else
            ' In yearly mode the name carries both dates through DTOS instead of year and month.
            mSAFTFile = mUSR + "\SAF_" + Trim(mContrib) + "_" + DTOS(sDt1.Text) + "_" + DTOS(sDt2.Text) + ".xml"
        End If
        sFich.Text = mSAFTFile
        sPath.Text = mPath1
        ' The grid starts with only the header row, and GetXMLData appends the rows below it.
        ' Column 0 holds element names and draws the tree lines, and column 1 holds the values.
        fg.Rows.Count = 1
        fg.Cols.Count = 2
        fg.Cols.Fixed = 0
        fg.ExtendLastCol = True
        fg(0, 0) = "Elemento"
        fg(0, 1) = "Dados"
        fg.Tree.Column = 0
        fg.Tree.Style = C1.Win.C1FlexGrid.TreeStyleFlags.Complete
        fg.Cols(0).AllowEditing = False
        fg.Styles.Normal.Border.Style = C1.Win.C1FlexGrid.BorderStyleEnum.None
        fg.Styles.Normal.TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.LeftCenter
        fg.Styles.Normal.WordWrap = False
        ' GetXMLData and GetXMLData2 look up the "Data" style by name, so it must be added before
        ' they run.
        fg.Styles.Add("Data").BackColor = System.Drawing.SystemColors.Control
        ' At start only the log is shown; the grid, both panels and the cancel button stay hidden.
        sLog.Visible = True
        fg.Visible = False
        NicePanel2.Visible = False
        NicePanel3.Visible = False
        btnCancel.Visible = False
    End Sub
    ''' <summary>
    ''' Adds one row for node and then recurses into its children. A node named SourceDocuments is
    ''' forced to level 1, and its children go to GetXMLData2, which lacks this check; the method
    ''' then returns. Otherwise, a node with exactly one child shows its InnerText in column 1 with
    ''' the Data style. A node with more than one child becomes a tree node at level, and its
    ''' children are added at level + 1. Rows are appended, so nextRow is the index of the new row.
    ''' </summary>
    Private Sub GetXMLData(ByVal node As XmlNode, ByVal level As Integer)
        Dim nextRow As Integer = fg.Rows.Count
        fg.Cols(0).Width = 10
        fg.Cols(1).Width = 200
        If node.Name = "SourceDocuments" Then level = 1
        If node.Name = "SourceDocuments" Then
            If node.ChildNodes.Count > 0 Then
                fg.Rows.Add()
                fg(nextRow, 0) = node.Name
                fg.Rows(nextRow).IsNode = True
                fg.Rows(nextRow).Node.Level = level
                For Each n As XmlNode In node.ChildNodes
                    GetXMLData2(n, level + 1)
                Next
                Return
            End If
        End If
        fg.Rows.Add()
        fg(nextRow, 0) = node.Name
        If node.ChildNodes.Count = 1 Then
            ' Non-Node.
            fg(nextRow, 1) = node.InnerText

            fg.SetCellStyle(nextRow, 1, fg.Styles("Data"))
        End If
        If node.ChildNodes.Count > 0 Then
            ' When the node has a child element named Name, that element's text is kept in the
            ' row's UserData.
            Dim subnode2 As XmlNode = node.SelectSingleNode("Name")
            If Not subnode2 Is Nothing Then
                fg.Rows(nextRow).UserData = subnode2.InnerText
            End If
        End If
        If node.ChildNodes.Count > 1 Then
            fg.Rows(nextRow).IsNode = True
            fg.Rows(nextRow).Node.Level = level
            For Each n As XmlNode In node.ChildNodes
                GetXMLData(n, level + 1)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Builds rows the same way as GetXMLData but without the SourceDocuments case, and is used for
    ''' that section's direct children. Their own children go back through GetXMLData.
    ''' </summary>
    Private Sub GetXMLData2(ByVal node As XmlNode, ByVal level As Integer)
        Dim nextrow As Integer = fg.Rows.Count
        fg.Rows.Add()
        fg(nextrow, 0) = node.Name
        If node.ChildNodes.Count = 1 Then
            ' Non-Node.
            fg(nextrow, 1) = node.InnerText

            fg.SetCellStyle(nextrow, 1, fg.Styles("Data"))
        End If
        If node.ChildNodes.Count > 0 Then
            Dim subnode2 As XmlNode = node.SelectSingleNode("Name")
            If Not subnode2 Is Nothing Then
                fg.Rows(nextrow).UserData = subnode2.InnerText
            End If
        End If
        If node.ChildNodes.Count > 1 Then
            fg.Rows(nextrow).IsNode = True
            fg.Rows(nextrow).Node.Level = level
            For Each n As XmlNode In node.ChildNodes
                GetXMLData(n, level + 1)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Only double-clicks in column 0, where the tree lines are drawn, toggle a node.
    ''' </summary>
    Private Sub fg_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles fg.DoubleClick
        ' Respond to double-clicks.
        If fg.MouseCol = 0 Then
            ToggleNodeState()
        End If
    End Sub
    ''' <summary>
    ''' Pressing Enter toggles the current row in the same way as a double-click.
    ''' </summary>
    Private Sub fg_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fg.KeyPress
        ' Respond to Enter.
        If e.KeyChar = vbCr Then
            ToggleNodeState()
        End If
    End Sub
    Private Sub ToggleNodeState()
        ' fg.Row is -1 when no row is current, and this check keeps that value out of Rows. Rows
        ' that are not nodes are left unchanged.
        If fg.Row >= 0 Then
            Dim row As C1.Win.C1FlexGrid.Row = fg.Rows(fg.Row)
            If row.IsNode Then
                row.Node.Collapsed = Not row.Node.Collapsed
            End If
        End If
    End Sub
    ''' <summary>
    ''' Recomputes the period from the chosen year and rebuilds the output name the same way form
    ''' load does. In yearly mode, past and future years get the full calendar year, and the current
    ''' year runs to today.
    ''' </summary>
    Private Sub sAno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sAno.SelectedIndexChanged
        Dim mFirstDayOfCurrentMonth As Date
        Dim mContrib As Object = sContrib.Text
        Dim mMes
        If cbMensal.Checked = False Then
            If sAno.Value < DateTime.Today.Year Then
                sDt1.Value = "01/01/" + sAno.Text
                sDt2.Value = "31/12/" + sAno.Text
            ElseIf sAno.Value = DateTime.Today.Year Then
                sDt1.Value = "01/01/" + sAno.Text
                sDt2.Value = DateTime.Today
            Else
                sDt1.Value = "01/01/" + sAno.Text
                sDt2.Value = "31/12/" + sAno.Text
            End If
        Else
            ' Uses the chosen year with today's month and then steps back one month. In January
            ' the period becomes December of the chosen year, and sAno keeps that year.
            mFirstDayOfCurrentMonth = New Date(sAno.Text, DateTime.Today.Month, 1)
            If mFirstDayOfCurrentMonth.Month = 1 Then
                Dim mA2 = CInt(sAno.Text)
                sDt1.Value = "01/12/" + mA2.ToString
                sDt2.Value = "31/12/" + mA2.ToString
                sAno.Text = mA2.ToString
            Else
                ' Outside January this is the same previous-month step as form load. For example,
                ' with today in May, the chosen year gives April 1 to April 30 of that year.
                Dim mFirstDayOfPreviousMonth = mFirstDayOfCurrentMonth.AddMonths(-1)
                Dim mLastDayOfPreviousMonth = mFirstDayOfCurrentMonth.AddDays(-1)
                sDt1.Format = DateTimePickerFormat.Custom
                sDt1.CustomFormat = "dd/MM/yyyy"
                sDt1.Value = mFirstDayOfPreviousMonth
                sDt2.Value = mLastDayOfPreviousMonth
                Dim x = CDate(sDt1.Text).Year
                sAno.Text = x.ToString
            End If
        End If
        Dim mUSR As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        If cbMensal.Checked = True Then
            ' mMes is the year followed by the two-digit month, built the same way as mAno2 in
            ' form load.
            mMes = sDt1.Value.Year.ToString + Mid((sDt1.Value.Month + 100).ToString, 2, 2)
            mSAFTFile = mUSR + "\SAF_" + Trim(mContrib) + "_" + mMes + ".xml"
        Else
            mSAFTFile = mUSR + "\SAF_" + Trim(mContrib) + "_" + DTOS(sDt1.Text) + "_" + DTOS(sDt2.Text) + ".xml"
        End If
        sFich.Text = mSAFTFile
        xSAFT_DTOS(sDt1.Value)
        xSAFT_DTOS(sDt2.Value)
    End Sub
    ''' <summary>
    ''' Writes the full audit file for the period on the form. If the file named in sFich exists,
    ''' the user must confirm. Answering No hides the progress bar and leaves without writing
    ''' anything. The name is then rebuilt from the dates, so text typed into sFich only drives the
    ''' existence check and the delete. Each WriteStartElement here must be matched by a
    ''' WriteEndElement in reverse order to keep the nesting valid.
    ''' </summary>
    Function xExtractData()
        Dim mContrib As Object = sContrib.Text
        Dim mOkCancel As Object
        If System.IO.File.Exists(Trim(sFich.Text)) = True Then
            If MsgBox("Ficheiro já existe. Escreve por cima?", MsgBoxStyle.YesNo, mOkCancel) = MsgBoxResult.No Then
                pBar1.Visible = False
                Exit Function
            Else
                System.IO.File.Delete(sFich.Text)
            End If
        End If
        '--------------------------------- Mensal ou Anual
        Dim mUSR As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        If cbMensal.Checked = True Then
            Dim mM2 = Mid((sDt1.Value.Month + 100).ToString, 2, 2)
            Dim mAno2 = sDt1.Value.Year.ToString + mM2
            mSAFTFile = mUSR + "\SAF_" + Trim(mContrib) + "_" + mAno2 + ".xml"
        Else
            mSAFTFile = mUSR + "\SAF_" + Trim(mContrib) + "_" + DTOS(sDt1.Text) + "_" + DTOS(sDt2.Text) + ".xml"
        End If
        sFich.Text = mSAFTFile
        mSchemaFile = mUSR + "\SAFTPT_1.04_01.XSD"
        pBar1.Visible = True
        pBar1.Refresh()
        ' Output uses the system default encoding and four-space indentation.
        ' WriteStartDocument(True) marks the XML declaration standalone.
        Dim mFile = New XmlTextWriter(mSAFTFile, System.Text.Encoding.Default)
        mFile.Formatting = Formatting.Indented
        mFile.Indentation = 4
        mFile.WriteStartDocument(True)
        Dim mAno As Object = sAno.Text
        Dim mDebug As Object = False
        Dim mValue
        ' The root AuditFile gets the xsi namespace, the schema location naming the XSD file, and
        ' the default namespace, all written as plain attributes.
        mFile.WriteStartElement("AuditFile")
        mValue = "http://www.w3.org/2001/XMLSchema-instance"
        mFile.WriteStartAttribute("xmlns:xsi")
        mFile.WriteValue(mValue)
        mFile.WriteEndAttribute()
        mValue = "urn:OECD:StandardAuditFile-Tax:PT_1.04_01 SAFTPT_1.04_01.XSD"
        mFile.WriteStartAttribute("xsi:schemaLocation")
        mFile.WriteValue(mValue)
        mFile.WriteEndAttribute()
        mValue = "urn:OECD:StandardAuditFile-Tax:PT_1.04_01"
        mFile.WriteStartAttribute("xmlns")
        mFile.WriteValue(mValue)
        mFile.WriteEndAttribute()
        ' Progress is set to fixed milestones between sections rather than measured.
        pBar1.Value = 5
        pBar1.Refresh()

        '------------------------------ Write Header
        mFile.WriteStartElement("Header")
        ' xCreateHeaderFile fills the Header element opened just above and receives the year text
        ' from sAno.
        xCreateHeaderFile(mFile, mAno)
        mFile.WriteEndElement()
        pBar1.Value = 10
        pBar1.Refresh()
        ' MasterFiles stays open across the customer, supplier, product and tax table writers and
        ' is closed after the tax table.
        mFile.WriteStartElement("MasterFiles")
        ' The cancel button appears once the long master-data sections begin.
        btnCancel.Visible = True
        '------------------------------ Write Customer
        If mDebug = False Then
            xCreateClientFile(mFile)
        End If
        pBar1.Value = 25
        pBar1.Refresh()
        If mDebug = False Then
            xCreateSupplierFile(mFile)
        End If
        pBar1.Value = 30
        pBar1.Refresh()
        If mDebug = False Then
            xCreateProductFile(mFile)
        End If
        '--------------------------------- TaxTable
        If mDebug = False Then
            xCreateTaxTableFile(mFile)
        End If
        pBar1.Value = 40
        pBar1.Refresh()
        If mDebug = False Then
            mFile.WriteEndElement()
        End If
        'Movimentos'
        '-------------------------------- Sales Invoices
        If mDebug = False Then
            ' SourceDocuments wraps every document section and is closed after Payments.
            mFile.WriteStartElement("SourceDocuments")
        End If
        If mDebug = False Then
            mFile.WriteStartElement("SalesInvoices")
            xCreateInvoicesFile(mFile)
            mFile.WriteEndElement()
        End If
        If mDebug = False Then
            mFile.WriteStartElement("MovementOfGoods")
            xCreateMovementOfGoods(mFile)
            mFile.WriteEndElement()
        End If
        ' WorkingDocuments and Payments are written after MovementOfGoods from 2025 on.
        ' Flush pushes each finished section out to disk.
        If mDebug = False AndAlso sAno.Text >= "2025" Then
            mFile.WriteStartElement("WorkingDocuments")
            xCreateWorkingDocuments(mFile)
            mFile.WriteEndElement()
            mFile.Flush()
        End If

        If mDebug = False AndAlso sAno.Text >= "2025" Then
            mFile.WriteStartElement("Payments")
            xCreatePaymentSection(mFile)
            mFile.WriteEndElement()
            mFile.Flush()
        End If
        If mDebug = False Then
            mFile.WriteEndElement()
        End If
        ' xTotais runs after SourceDocuments is closed but before AuditFile is ended.
        xTotais()
        If mDebug = False Then
            ' This WriteEndElement closes AuditFile, and WriteEndDocument then closes anything
            ' still open.
            mFile.WriteEndElement()
            mFile.WriteEndDocument()
        End If
        mFile.Flush()
        ' Close releases the file handle after the final flush.
        mFile.Close()
        If mDebug = True Then MsgBox("Extracção interrompida pelo Operador", MsgBoxStyle.Information, mOkCancel)
        btnCancel.Visible = False
        pBar1.Visible = False
    End Function
End Class
