' Fills an extraction form for a Portuguese SAF-T audit file and writes that file as XML. On load,
' the form reads company data from two configuration files through the xSAFT_USE, sx_Get* and
' sx_Close calls. It also makes sure the XSD schema sits in the user's Documents folder, sets a
' default period, builds the output file name and prepares a tree grid. The year handler
' recomputes the period and file name whenever the user picks another year. xExtractData streams
' the AuditFile through one XmlTextWriter and passes it to a helper for each section. GetXMLData
' and GetXMLData2 load an XML tree into the grid for browsing.
Imports System.IO
Imports System.Windows.Forms.FormBorderStyle
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.MsgBoxStyle

Imports C1.Win.C1FlexGrid
Imports System.Xml
Imports System.Text
Imports Apollo.ApolloAPI

Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    Private Sub PCFN01_Main_Ver4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim c As String
        Dim fo As Object, fi As Object


        Me.Text = "Sistema Lasernet 7.3.3 (07/Julho/2025) - Extração de Dados para o SAF-T/PT versão 1_04.01"

        ' mSAFTVersion, mSystem and mL2000Version are module fields used elsewhere. mSystem serves
        ' as the caption of every message box here.
        mSAFTVersion = "7.3.3"
        mRalneDor = False
        mSystem = "Lasernet Extração SAFT-PT"
        Application.DoEvents()

        '   Get Local Configuration
        xGetConfiguration()

        'Get Company DAta
        xSAFT_USE(fPCFCNF, "SHARE")
        c = sx_GetString("R_COUNTRY")
        fo = Trim(sx_GetString("R_COMPANY1"))
        fi = Trim(sx_GetString("R_SIGLA"))
        mUContrib = Trim(sx_GetString("R_CONTRIB"))


        sCompany1.Text = fo
        sCompany2.Text = sx_GetString("R_COMPANY2")
        sSigla.Text = fi
        sContrib.Text = mUContrib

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
        ' Val returns 0 when R_DEC is not numeric, so mDec falls back to zero decimals.
        mDec = Val(sx_GetString("R_DEC"))
        sx_Close()

        xSAFT_USE(fPCFCNF2, "SHARE")
        sCity.Text = sx_GetString("R_CITY")
        sPostal.Text = sx_GetString("R_POSTAL")
        sWebsite.Text = sx_GetString("R_WEBSITE")
        sSaftId.Text = sx_GetString("R_SAFTID")
        mEcoProd = Trim(sx_GetString("R_ECOPROD"))
        sx_Close()


        'get Schema File
        Dim sFolder As String
        sFolder = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        mSchemaFile = sFolder & "\SAFTPT_1.04_01.XSD"
        ' When the schema is missing from Documents, it is copied from the program's install
        ' folder under Program Files. The True argument lets the copy overwrite a file.
        If Not File.Exists(mSchemaFile) Then
            mPrgFolder = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
            File.Copy(mPrgFolder & "\Beldavel\LaserWin\SAFTPT_1.04_01.XSD", mSchemaFile, True)
        End If


        sFich.Text = mSAFTFile

        ' The monthly option is turned on here, so on load the Else branch below runs and the
        ' period becomes the previous calendar month.
        cbMensal.Checked = True

        If cbMensal.Checked = False Then
            sAno.Text = Date.Today.Year
            sDt1.Value = "01/01/" & sAno.Text
            sDt2.Value = Date.Today
        Else
            ' Suppose today is 15 March 2025. Then Hoje is 1 March, k1 is 1 February and k2 (one
            ' day before Hoje) is 28 February, which covers the whole previous month.
            Dim Hoje As New DateTime(Date.Today.Year, Date.Today.Month, 1)
            Dim k1 As DateTime = Hoje.AddMonths(-1)
            Dim k2 As DateTime = Hoje.AddDays(-1)
            sDt1.Format = DateTimePickerFormat.Custom
            sDt1.CustomFormat = "dd/MM/yyyy"

            sDt1.Value = k1
            sDt2.Value = k2
            ' The year is read back from the picker text, which follows the custom dd/MM/yyyy
            ' format set just above.
            fo = CDate(sDt1.Text).Year
            sAno.Text = fo.ToString

        End If

        ' mStartDate and mEndDate hold the period as returned by xSAFT_DTOS, and the section
        ' helpers read them later.
        mStartDate = xSAFT_DTOS(sDt1.Value)
        mEndDate = xSAFT_DTOS(sDt2.Value)

        If cbMensal.Checked = True Then
            ' Adding 100 to the month and keeping characters 2 and 3 pads the month to two digits.
            ' For example, March gives 103, then "03", so a February 2025 period gives the suffix
            ' "202502".
            fi = sDt1.Value.Year.ToString & Mid((sDt1.Value.Month + 100).ToString, 2, 2)
            mSAFTFile = sFolder & "\SAF_" & Trim(mUContrib) & "_" & fi & ".xml"
        Else
            mSAFTFile = sFolder & "\SAF_" & Trim(mUContrib) & "_" & DTOS(sDt1.Text) & "_" & DTOS(sDt2.Text) & ".xml"
        End If
        sFich.Text = mSAFTFile

        sPath.Text = mPath1

        'StructureGrid
        '"Elemento","Dados"
        With fg
            ' The grid is reset to a single header row. Column 0 holds the tree of element names
            ' and is read-only, while column 1 shows values. Cells styled "Data" get the control
            ' background colour.
            .Rows.Count = 1
            .Cols.Count = 2
            .Cols.Fixed = 0
            .ExtendLastCol = True
            .Item(0, 0) = "Elemento"
            .Item(0, 1) = "Dados"
            .Tree.Column = 0
            .Tree.Style = C1.Win.C1FlexGrid.TreeStyleFlags.Simple
            .Cols(0).AllowEditing = False
            .Styles.Normal.Border.Style = BorderStyleEnum.None
            .Styles.Normal.TextAlign = TextAlignEnum.LeftCenter
            .Styles.Normal.WordWrap = False
            .Styles.Add("Data").BackColor = SystemColors.Control
        End With

        sLog.Visible = True
        fg.Visible = False
        NicePanel2.Visible = False
        NicePanel3.Visible = False
        btnCancel.Visible = False

        mL2000Version = "1.0"

    End Sub

    ''' <summary>
    ''' ri is read before Rows.Add, so it is the index of the row just added. A SourceDocuments
    ''' element with children is forced to level 1, and its children are handed to GetXMLData2 at
    ''' level 2. Any other element with exactly one child node, usually a text node, shows its
    ''' InnerText as a value. An element with more than one child becomes a tree node, and the
    ''' function recurses into its children.
    ''' </summary>
    Private Sub GetXMLData(ByVal node As XmlNode, ByVal level As Integer)
        Dim aOpen As Boolean = False
        Dim ri As Integer
        Dim lnode As XmlNode
        ri = fg.Rows.Count
        fg.Cols(0).Width = 10
        fg.Cols(1).Width = 200
        If node.Name = "SourceDocuments" Then
            level = 1
            If node.ChildNodes.Count > 0 Then
                fg.Rows.Add()
                fg.Item(ri, 0) = node.Name
                fg.Rows(ri).IsNode = True
                fg.Rows(ri).Node.Level = level
                For Each lnode In node.ChildNodes
                    GetXMLData2(lnode, level + 1)
                Next
                Return
            End If
        End If

        fg.Rows.Add()
        fg.Item(ri, 0) = node.Name
        If node.ChildNodes.Count = 1 Then
            fg.Item(ri, 1) = node.InnerText
            fg.SetCellStyle(ri, 1, fg.Styles("Data"))
        End If

        If node.ChildNodes.Count > 0 Then
            Dim ff As XmlNode
            ' If the element has a Name child element, its text is kept in the row's UserData.
            ff = node.SelectSingleNode("Name")
            If Not ff Is Nothing Then
                fg.Rows(ri).UserData = ff.InnerText
            End If
        End If

        If node.ChildNodes.Count > 1 Then
            fg.Rows(ri).IsNode = True
            fg.Rows(ri).Node.Level = level
            For Each lnode In node.ChildNodes
                GetXMLData(lnode, level + 1)
            Next
        End If

    End Sub


    ''' <summary>
    ''' Adds the row like the general path of GetXMLData but skips the SourceDocuments check. Deeper
    ''' levels then go back through GetXMLData.
    ''' </summary>
    Private Sub GetXMLData2(ByVal node As XmlNode, ByVal level As Integer)
        Dim aOpen As Boolean = False
        Dim ri As Integer
        ri = fg.Rows.Count

        fg.Rows.Add()
        fg.Item(ri, 0) = node.Name
        If node.ChildNodes.Count = 1 Then
            fg.Item(ri, 1) = node.InnerText
            fg.SetCellStyle(ri, 1, fg.Styles("Data"))
        End If

        If node.ChildNodes.Count > 0 Then
            Dim ff As XmlNode
            ff = node.SelectSingleNode("Name")
            If Not ff Is Nothing Then
                fg.Rows(ri).UserData = ff.InnerText
            End If
        End If

        If node.ChildNodes.Count > 1 Then
            fg.Rows(ri).IsNode = True
            fg.Rows(ri).Node.Level = level
            Dim lnode As XmlNode
            For Each lnode In node.ChildNodes
                GetXMLData(lnode, level + 1)
            Next

        End If

    End Sub


    Private Sub fg_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles fg.DoubleClick
        ' A double-click only toggles the node when the pointer is over the tree column.
        If fg.MouseCol = 0 Then
            Call ToggleNodeState()
        End If
    End Sub
    Private Sub fg_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fg.KeyPress
        ' Pressing Enter in the grid toggles the current row in the same way as a double-click.
        If e.KeyChar = vbCr Then
            Call ToggleNodeState()
        End If
    End Sub
    Private Sub ToggleNodeState()
        ' Only rows marked as tree nodes are collapsed or expanded. Other rows are left unchanged.
        If fg.Row >= 0 Then
            With fg.Rows(fg.Row)
                If .IsNode Then .Node.Collapsed = Not .Node.Collapsed
            End With
        End If
    End Sub

    Private Sub sAno_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sAno.SelectedIndexChanged
        Dim fa, fm

        ' In yearly mode, a past or future year covers 1 January to 31 December. The current year
        ' runs from 1 January up to today.
        If cbMensal.Checked = False Then
            If sAno.Value < Date.Today.Year Then
                sDt1.Value = "01/01/" & sAno.Text
                sDt2.Value = "31/12/" & sAno.Text
            ElseIf sAno.Value = Date.Today.Year Then
                sDt1.Value = "01/01/" & sAno.Text
                sDt2.Value = Date.Today
            Else
                sDt1.Value = "01/01/" & sAno.Text
                sDt2.Value = "31/12/" & sAno.Text
            End If
        Else
            ' Monthly mode builds the first day of the current month in the chosen year, and the
            ' period becomes the month before it.
            Dim Hoje As New DateTime(sAno.Text, Date.Today.Month, 1)

            If Hoje.Month = 1 Then
                ' January has no earlier month in the same year. December of the chosen year is
                ' taken instead.
                fa = CInt(sAno.Text)
                sDt1.Value = "01/12/" & fa.ToString
                sDt2.Value = "31/12/" & fa.ToString
                fm = fa.ToString
                sAno.Text = fm.ToString
            Else
                Dim k1 As DateTime = Hoje.AddMonths(-1)
                Dim k2 As DateTime = Hoje.AddDays(-1)
                sDt1.Format = DateTimePickerFormat.Custom
                sDt1.CustomFormat = "dd/MM/yyyy"

                sDt1.Value = k1
                sDt2.Value = k2
                fm = CDate(sDt1.Text).Year
                sAno.Text = fm.ToString

            End If
        End If

        'SAF file
        Dim sFolder As String, Pathname As Object
        sFolder = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

        ' The file name and period dates are rebuilt with the same rules as on load, so the
        ' displayed name always matches the chosen period.
        If cbMensal.Checked = True Then
            Pathname = sDt1.Value.Year.ToString & Mid((sDt1.Value.Month + 100).ToString, 2, 2)
            mSAFTFile = sFolder & "\SAF_" & Trim(mUContrib) & "_" & Pathname & ".xml"
        Else
            mSAFTFile = sFolder & "\SAF_" & Trim(mUContrib) & "_" & DTOS(sDt1.Text) & "_" & DTOS(sDt2.Text) & ".xml"
        End If
        sFich.Text = mSAFTFile

        mStartDate = xSAFT_DTOS(sDt1.Value)
        mEndDate = xSAFT_DTOS(sDt2.Value)

    End Sub

    '*********************************
    ' EXTRACT XML DATA
    '*********************************
    Public Function xExtractData()
        Dim fxName As String
        Dim ff As Object
        Dim nResp
        Dim p As System.Xml.XmlTextWriter

        If CObj(True) = False Then

            MsgBox("Utilização não autorizada. Por favor, contacte a RalneDor" & vbCrLf &
                    "NIF:" & mUContrib, MsgBoxStyle.Critical, mSystem)
            pBar1.Visible = False
            Exit Function
        End If


        ' The user is asked before an existing file at the displayed path is deleted. Answering No
        ' hides the progress bar and ends the extraction without writing anything.
        If File.Exists(Trim(sFich.Text)) Then
            nResp = MsgBox("Ficheiro já existe. Escreve por cima?", MsgBoxStyle.YesNo, mSystem)
            If nResp = vbNo Then
                pBar1.Visible = False
                Exit Function
            Else
                File.Delete(sFich.Text)
            End If
        End If

        Dim fi

        fxName = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        If cbMensal.Checked = True Then
            fi = sDt1.Value.Year.ToString & Mid((sDt1.Value.Month + 100).ToString, 2, 2)
            mSAFTFile = fxName & "\SAF_" & Trim(mUContrib) & "_" & fi & ".xml"
        Else
            mSAFTFile = fxName & "\SAF_" & Trim(mUContrib) & "_" & DTOS(sDt1.Text) & "_" & DTOS(sDt2.Text) & ".xml"
        End If
        sFich.Text = mSAFTFile

        mSchemaFile = fxName & "\SAFTPT_1.04_01.XSD"

        pBar1.Visible = True
        pBar1.Refresh()

        ' Encoding.Default writes the file in the system's default ANSI code page.
        ' WriteStartDocument(True) marks the declaration as standalone.
        p = New XmlTextWriter(mSAFTFile, Encoding.Default)
        p.Formatting = Formatting.Indented
        p.Indentation = 4
        p.WriteStartDocument(True)
        mAno = sAno.Text
        ' mStop is cleared before writing starts. After that it is checked between sections, and
        ' once it is True, every later section and every closing element is skipped.
        mStop = False

        ' The root AuditFile element declares the xsi namespace, the schema location pointing at
        ' the XSD file name, and the SAF-T PT default namespace. The three attributes are written
        ' one by one.
        p.WriteStartElement("AuditFile")

        ff = "http://www.w3.org/2001/XMLSchema-instance"
        p.WriteStartAttribute("xmlns:xsi")
        p.WriteValue(ff)
        p.WriteEndAttribute()

        ff = "urn:OECD:StandardAuditFile-Tax:PT_1.04_01 SAFTPT_1.04_01.XSD"
        p.WriteStartAttribute("xsi:schemaLocation")
        p.WriteValue(ff)
        p.WriteEndAttribute()

        ff = "urn:OECD:StandardAuditFile-Tax:PT_1.04_01"
        p.WriteStartAttribute("xmlns")
        p.WriteValue(ff)
        p.WriteEndAttribute()


        ' The progress bar moves through fixed steps (5, 10, 25, 30, 40) as the sections are
        ' written. It is redrawn after each step because the extraction runs on the UI thread.
        pBar1.Value = 5
        pBar1.Refresh()

        '*************************
        'Header
        '*************************
        p.WriteStartElement("Header")
        xCreateHeaderFile(p, mAno)
        p.WriteEndElement()


        pBar1.Value = 10
        pBar1.Refresh()

        p.WriteStartElement("MasterFiles")
        ' The cancel button is shown only once the MasterFiles sections start, and it is hidden
        ' again at the end.
        btnCancel.Visible = True
        '*************************
        'Clientes
        '*************************
        If mStop = False Then xCreateClientFile(p)

        pBar1.Value = 25
        pBar1.Refresh()

        '*************************
        'Fornecedores
        '*************************
        If mStop = False Then xCreateSupplierFile(p)

        pBar1.Value = 30
        pBar1.Refresh()
        '*************************
        'Produtos
        '*************************
        If mStop = False Then xCreateProductFile(p)
        '*************************
        'TaxTable
        '*************************
        If mStop = False Then xCreateTaxTableFile(p)

        pBar1.Value = 40
        pBar1.Refresh()

        ' MasterFiles is closed only if the customer, supplier, product and tax table sections all
        ' ran without a stop.
        If mStop = False Then p.WriteEndElement() 'MasterFiles
        '***************************************************


        If mStop = False Then p.WriteStartElement("SourceDocuments")
        '*************************
        'Vendas
        '*************************
        If mStop = False Then
            p.WriteStartElement("SalesInvoices")
            xCreateInvoicesFile(p)
            p.WriteEndElement()
        End If

        'MovementOfGoods
        If mStop = False Then
            p.WriteStartElement("MovementOfGoods")
            xCreateMovementOfGoods(p)
            p.WriteEndElement()
        End If


        'WorkingDocuments
        If mStop = False Then
            ' The year is compared as text. For four-digit years this orders the same way as
            ' numbers, so WorkingDocuments and Payments are only written for 2025 and later.
            If sAno.Text >= "2025" Then
                p.WriteStartElement("WorkingDocuments")
                xCreateWorkingDocuments(p)
                p.WriteEndElement()
                p.Flush()
            End If
        End If
        'Payments
        If mStop = False Then
            If sAno.Text >= "2025" Then
                p.WriteStartElement("Payments")
                xCreatePaymentSection(p)
                p.WriteEndElement()
                p.Flush()
            End If
        End If


        ' This closes SourceDocuments.
        If mStop = False Then p.WriteEndElement()
        '***************************************************


        xTotais()

        '*************************
        'End
        '*************************
        If mStop = False Then
            p.WriteEndElement() 'End 'AuditFile
            p.WriteEndDocument()
        End If

        ' The writer is flushed and closed on every path that reached writing. When the extraction
        ' was stopped, the file is left without its closing elements.
        p.Flush()
        p.Close()

        ' The operator is told about the interruption, and mStop is reset so the next extraction
        ' starts clean.
        If mStop = True Then
            MsgBox("Extracção interrompida pelo Operador", MsgBoxStyle.Information, mSystem)
            mStop = False
        End If

        btnCancel.Visible = False
        pBar1.Visible = False

    End Function


End Class
