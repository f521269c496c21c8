' Shows a Crystal Reports file named by shared settings on Lasernet1 in a viewer form and lets the
' user regroup, page, search, print, export or send it. On load the form copies a logo image into
' the temp folder, then xPrint loads the .rpt file, points every table at a .dbf or .mdb file
' chosen by the table's name, applies the record filter, hides sections and fills text objects per
' report, and hands the document to CRView1. The sSequence combo lists the report's sort fields,
' and changing it regroups the loaded report. The Retorna tool, the Escape key and closing the
' form reset the shared Lasernet1 report settings, so the next report opened starts from defaults.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports C1.Win.C1FlexGrid
Imports Infragistics.Win.UltraWinToolbars

Public Class CRPrint

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Holds the report that xPrint loads. sSequence_ValueChanged, OpenSubreport, ExportToHTML and
    ''' xExportToPDF all work on this same document, so xPrint must have run successfully before
    ''' they are used.
    ''' </summary>
    Public oRpt As New ReportDocument

    ''' <summary>
    ''' Index into oRpt.Database.Tables of the table treated as the main data source. During xPrint
    ''' the value 99 marks that no such table was found yet. The field used to group the report is
    ''' looked up in this table, both in xPrint and in sSequence_ValueChanged.
    ''' </summary>
    Private mFichPrincipal As Integer
    ''' <summary>
    ''' Set to True by xPrint when it writes a company identifier into the report. xExportToPDF then
    ''' names the PDF after the client code and number rather than after the report file.
    ''' </summary>
    Private mUseNumber = False

    ''' <summary>
    ''' Runs once when the form opens. It prepares the logo, hides the sort selector when sorting
    ''' changes are not allowed, and then either builds the report or resets the shared settings and
    ''' closes the form when the report file is missing.
    ''' </summary>
    Private Sub CRPrint_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "Lasernet 2000 - Visualização de Mapa " + Lasernet1.mReport
        Lasernet1.mSelectedSort = ""
        Me.MaximizeBox = True
        Me.WindowState = Windows.Forms.FormWindowState.Maximized
        C1SizerLight1.ResizeFonts = False

        ' Logo.jpg from mPath1 is copied into the temp folder under the same name, overwriting any
        ' earlier copy. In the "Desenvolvimento" environment it is also copied to two fixed
        ' folders. When the source file is absent, nothing is copied.
        If System.IO.File.Exists(Lasernet1.mPath1 + "Logo.jpg") Then
            ' ficheiro existe, copia para temp
            System.IO.File.Copy(Lasernet1.mPath1 + "Logo.jpg", Lasernet1.mTempFolder + "Logo.jpg", True)
            If Lasernet1.mEnvironment = "Desenvolvimento" Then
                System.IO.File.Copy(Lasernet1.mPath1 + "Logo.jpg", "C:\L2000Temp\Logo.jpg", True)
                System.IO.File.Copy(Lasernet1.mPath1 + "Logo.jpg", "E:\L2000Temp\Logo.jpg", True)
            End If
        End If
        ' For users in country "ANG" a country-specific logo is copied over the Logo.jpg written
        ' above. Reports whose path contains PCF170 take LogoV.jpg. Every other report takes
        ' LogoH.jpg. In each case the copy happens only if the source file exists.
        If Lasernet1.mUserCountry = "ANG" Then
            If InStr(Lasernet1.mReport, "PCF170") > 0 Then
                If System.IO.File.Exists(Lasernet1.mPath1 + "Logov.jpg") Then
                    ' ficheiro existe, copia para temp
                    System.IO.File.Copy(Lasernet1.mPath1 + "LogoV.jpg", Lasernet1.mTempFolder + "Logo.jpg", True)
                    If Lasernet1.mEnvironment = "Desenvolvimento" Then
                        System.IO.File.Copy(Lasernet1.mPath1 + "LogoV.jpg", "C:\L2000Temp\Logo.jpg", True)
                        System.IO.File.Copy(Lasernet1.mPath1 + "LogoV.jpg", "E:\L2000Temp\Logo.jpg", True)
                    End If
                End If
            ElseIf System.IO.File.Exists(Lasernet1.mPath1 + "LogoH.jpg") Then
                ' ficheiro existe, copia para temp
                System.IO.File.Copy(Lasernet1.mPath1 + "LogoH.jpg", Lasernet1.mTempFolder + "Logo.jpg", True)
                If Lasernet1.mEnvironment = "Desenvolvimento" Then
                    System.IO.File.Copy(Lasernet1.mPath1 + "LogoH.jpg", "C:\L2000Temp\Logo.jpg", True)
                    System.IO.File.Copy(Lasernet1.mPath1 + "LogoH.jpg", "E:\L2000Temp\Logo.jpg", True)
                End If
            End If
        End If

        ' When the caller has disabled sort changes, the sequence combo is hidden so the grouping
        ' cannot be changed from this form.
        If Not Lasernet1.mChangeSeq Then sSequence.Visible = False

        ' mReport holds a full file path. Only an existing file is built and shown. Otherwise the
        ' same shared fields that the close paths reset are cleared here as well, before the
        ' message is shown and the form is disposed.
        If System.IO.File.Exists(Lasernet1.mReport) Then
            xPrint()
            Exit Sub
        Else
            Lasernet1.mSelectedSort = ""
            Lasernet1.mPrtFilter = ""
            Lasernet1.mChangeSeq = True
            Lasernet1.mSubRep = ""
            Lasernet1.mSubRep2 = ""
            Lasernet1.mSubFilter = ""
            Lasernet1.mSummary = False
            Lasernet1.mRepName = ""
            MsgBox("Mapa " + Lasernet1.mReport + " não existe!", MsgBoxStyle.Critical)
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Clears the per-report settings on Lasernet1 that callers set before opening this form, so
    ''' they do not leak into the next report.
    ''' </summary>
    Private Sub CRPrint_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Lasernet1.mSelectedSort = ""
        Lasernet1.mPrtFilter = ""
        Lasernet1.mChangeSeq = True
        Lasernet1.mSubRep = ""
        Lasernet1.mSubRep2 = ""
        Lasernet1.mSubFilter = ""
        Lasernet1.mSummary = False
        Lasernet1.mRepName = ""
        Me.Cursor = Cursors.Arrow

    End Sub

    ''' <summary>
    ''' Builds the report in a fixed order. It loads the file, sets table locations, applies the
    ''' filter, sets section suppression and text objects, sets grouping, refreshes, fills the sort
    ''' list, fixes subreports, and finally binds the report to the viewer. The grouping and Refresh
    ''' steps need the table locations to be set first.
    ''' </summary>
    Function xPrint()

        Me.Cursor = Cursors.WaitCursor

        ' A fresh document is created on each call, so no suppression, grouping or text from a
        ' previously shown report is carried over.
        oRpt = New ReportDocument

        ' When the load fails, the exception text is shown and the cursor is restored before
        ' returning, because every later step needs the loaded report.
        Try
            oRpt.Load(Lasernet1.mReport)
        Catch e As System.Exception
            MessageBox.Show("Load Report:" + e.ToString)
            Me.Cursor = Cursors.Arrow
            Exit Function
        End Try
        ' The report layout must contain a text object named "RepName". It receives the report
        ' title kept in mRepName.
        CType(oRpt.ReportDefinition.ReportObjects("RepName"), TextObject).Text = Lasernet1.mRepName

        Dim nomeTab As String
        Dim i As Integer
        Dim FichSecurity, FichSeq
        ' The sort field name is captured here once. It is used later as the group field name and
        ' for the NORVALIA group check.
        FichSeq = Lasernet1.mSelectedSort

        mFichPrincipal = 99

        FichSecurity = 0

        ' Each table's location is chosen from its name. "Produtos" maps to T0000PR4.mdb in the
        ' temp folder. Names starting with T or F map to temp-folder .dbf files and become the
        ' main table, so the last such table wins. Other names map to mPath3 or mPath1. For
        ' example, a table "TCLI" at index 2 gives mTempFolder + "TCLI.dbf" and sets
        ' mFichPrincipal to 2.
        For i = 0 To oRpt.Database.Tables.Count - 1

            nomeTab = oRpt.Database.Tables(i).Name
            If nomeTab = "Produtos" Then
                oRpt.Database.Tables(i).Location = Lasernet1.mTempFolder + "T0000PR4.mdb"
            ElseIf Mid(nomeTab, 1, 1) = "T" Or Mid(nomeTab, 1, 1) = "F" Then
                oRpt.Database.Tables(i).Location = Lasernet1.mTempFolder + nomeTab + ".dbf"
                mFichPrincipal = i
            Else
                ' InStr with "PCFOPE" as the searched text is true when the table name is
                ' contained in "PCFOPE", for example "PCF", "OPE" or "PCFOPE" itself. Those tables
                ' are read from mPath3. A failure to set the location is reported, and the loop
                ' continues with the next table.
                If InStr("PCFOPE", nomeTab) > 0 Then
                    Dim fich As String = Lasernet1.mPath3 + nomeTab + ".dbf"
                    Try
                        oRpt.Database.Tables(i).Location = Lasernet1.mPath3 + nomeTab + ".dbf"
                    Catch e As System.Exception
                        MessageBox.Show("Table Location:" + e.ToString)
                    End Try
                    ' Remembers the last table taken from a shared data folder. It is used as the
                    ' main table when no temp-folder table exists.
                    FichSecurity = i
                Else
                    oRpt.Database.Tables(i).Location = Lasernet1.mPath1 + nomeTab + ".dbf"
                    FichSecurity = i
                End If
            End If

        Next

        ' For example, with the tables "PCF" and "CLIENTES" and no T or F prefix, mFichPrincipal
        ' is still 99 here and becomes 1, the index of CLIENTES.
        If mFichPrincipal = 99 Then
            mFichPrincipal = FichSecurity
        End If

        ' The caller's Crystal selection formula filters the main report. The same formula is
        ' given to the viewer at the end.
        oRpt.RecordSelectionFormula = Lasernet1.mPrtFilter

        ' Abertura de Vendas para informação de Regras ou dados de Interesse
        If Lasernet1.mReport = Lasernet1.mPath8 + "CR_PCF265_Vendas.rpt" Then
            ' The report is matched by its full path under mPath8. When charts are turned off with
            ' "n", the area at index 6 of the sales report is suppressed.
            If Lasernet1.mGraficos = "n" Then
                oRpt.ReportDefinition.Areas(6).AreaFormat.EnableSuppress = True
            End If
        End If

        ' Retirar total por grupo no Grupo de Subfamilias 
        If Lasernet1.mReport = Lasernet1.mPath8 + "CR_PCF177.rpt" Or Lasernet1.mReport = Lasernet1.mPath8 + "CR_PCF178.rpt" Then
            ' For the PCF177 and PCF178 reports, the second section of PageFooterArea1 is hidden
            ' unless mContrib equals the one value tested here.
            If Lasernet1.mContrib <> "502884347" Then
                oRpt.ReportDefinition.Areas("PageFooterArea1").Sections(1).SectionFormat.EnableSuppress = True
            End If
        End If

        ' Resumo de Listagens
        If Lasernet1.mReport = Lasernet1.mPath8 + "CR_PCF264.rpt" Or _
           Lasernet1.mReport = Lasernet1.mPath8 + "CR_PCF150.rpt" Or _
           Lasernet1.mReport = Lasernet1.mPath8 + "CR_PCF190.rpt" Or _
           Lasernet1.mReport = Lasernet1.mPath8 + "CR_PCF191.rpt" Or _
           Lasernet1.mReport = Lasernet1.mPath8 + "CR_PCF195.rpt" Then
            ' In summary mode the whole detail area is suppressed for these listings, so only the
            ' group and total sections print.
            If Lasernet1.mSummary Then
                oRpt.ReportDefinition.Areas("DetailArea1").AreaFormat.EnableSuppress = True
            End If
        End If

        If Lasernet1.mReport = Lasernet1.mPath8 + "CR_PCF192X.rpt" Or Lasernet1.mReport = Lasernet1.mPath8 + "CR_PCF192.rpt" Then
            ' When totals are to be omitted, the header and footer of the first group are hidden.
            If Lasernet1.mOmmitTotals Then
                oRpt.ReportDefinition.Areas("GroupHeaderArea1").AreaFormat.EnableSuppress = True
                oRpt.ReportDefinition.Areas("GroupFooterArea1").AreaFormat.EnableSuppress = True
            End If
        End If

        ' When PCF150 is sorted by NUMERO, its first group is hidden. sSequence_ValueChanged
        ' applies the same rule when the sort is changed later.
        If Lasernet1.mReport = Lasernet1.mPath8 + "CR_PCF150.rpt" And Lasernet1.mSelectedSort = "NUMERO" Then
            oRpt.ReportDefinition.Areas("GroupHeaderArea1").AreaFormat.EnableSuppress = True
            oRpt.ReportDefinition.Areas("GroupFooterArea1").AreaFormat.EnableSuppress = True
        End If

        ' tira totais de Grupo se em modo Resumo
        If Lasernet1.mReport = Lasernet1.mPath8 + "CR_PCFR71.rpt" Then
            ' Without subtotals, the second group's header and footer of CR_PCFR71 are hidden.
            If Not Lasernet1.mSubTotais Then
                oRpt.ReportDefinition.Areas("GroupHeaderArea2").AreaFormat.EnableSuppress = True
                oRpt.ReportDefinition.Areas("GroupFooterArea2").AreaFormat.EnableSuppress = True
            End If
        End If

        'esconde grupo se não tiver ordenamento por categoria
        If Lasernet1.mReport = Lasernet1.mPath8 + "CR_PCFPRO2.rpt" And (Lasernet1.mSelectedSort = "REF" Or Lasernet1.mSelectedSort = "PRODUTO") Then
            oRpt.ReportDefinition.Areas("GroupHeaderArea1").AreaFormat.EnableSuppress = True
            oRpt.ReportDefinition.Areas("GroupFooterArea1").AreaFormat.EnableSuppress = True
        End If

        ' Usa o número fiscal da empresa em vez da sigla
        ' PCF170
        If InStr(Lasernet1.mReport, "PCF170") > 0 Then
            ' From here on, reports are matched with InStr anywhere in the path, not by the exact
            ' file name. Each match writes a company value into the "CompanyId" text object and
            ' sets mUseNumber. PCF170, PCF177 and PCF178 use mCompanyIdLong, PCFLBX uses
            ' mCompanyAddr, and the rest use mCompanyId. Some also put mSigla into "CompanyName".
            ' When a path matches several blocks, the last one's text remains.
            CType(oRpt.ReportDefinition.ReportObjects("CompanyId"), TextObject).Text = Lasernet1.mCompanyIdLong
            mUseNumber = True
        End If
        ' PCF177,78
        If InStr(Lasernet1.mReport, "PCF177") > 0 Or InStr(Lasernet1.mReport, "PCF178") > 0 Then
            CType(oRpt.ReportDefinition.ReportObjects("CompanyId"), TextObject).Text = Lasernet1.mCompanyIdLong
            mUseNumber = True
        End If
        ' PCFLBX
        If InStr(Lasernet1.mReport, "PCFLBX") > 0 Then
            CType(oRpt.ReportDefinition.ReportObjects("CompanyId"), TextObject).Text = Lasernet1.mCompanyAddr
            mUseNumber = True
        End If
        ' PCF272
        If InStr(Lasernet1.mReport, "PCF272") > 0 Then
            CType(oRpt.ReportDefinition.ReportObjects("CompanyId"), TextObject).Text = Lasernet1.mCompanyId
            mUseNumber = True
        End If
        ' PCF280
        If InStr(Lasernet1.mReport, "PCF280") > 0 Then
            CType(oRpt.ReportDefinition.ReportObjects("CompanyId"), TextObject).Text = Lasernet1.mCompanyId
            mUseNumber = True
        End If
        ' PCFL70
        If InStr(Lasernet1.mReport, "PCFL70") > 0 Then
            CType(oRpt.ReportDefinition.ReportObjects("CompanyId"), TextObject).Text = Lasernet1.mCompanyId
            CType(oRpt.ReportDefinition.ReportObjects("CompanyName"), TextObject).Text = Lasernet1.mSigla
            mUseNumber = True
        End If
        ' PCFF70
        If InStr(Lasernet1.mReport, "PCFF70") > 0 Then
            CType(oRpt.ReportDefinition.ReportObjects("CompanyId"), TextObject).Text = Lasernet1.mCompanyId
            CType(oRpt.ReportDefinition.ReportObjects("CompanyName"), TextObject).Text = Lasernet1.mSigla
            mUseNumber = True
        End If
        ' PCFR70, PCFR72
        If InStr(Lasernet1.mReport, "PCFR70") > 0 Or InStr(Lasernet1.mReport, "PCFR72") > 0 Then
            CType(oRpt.ReportDefinition.ReportObjects("CompanyId"), TextObject).Text = Lasernet1.mCompanyId
            CType(oRpt.ReportDefinition.ReportObjects("CompanyName"), TextObject).Text = Lasernet1.mSigla
            mUseNumber = True
        End If
        ' PCFK70 a PCFK75 -- activa para nomenclatura inserida na caixa do número
        If InStr(Lasernet1.mReport, "PCFK70") > 0 Or InStr(Lasernet1.mReport, "PCFK71") > 0 Or InStr(Lasernet1.mReport, "PCFK73") > 0 Or InStr(Lasernet1.mReport, "PCFK74") > 0 Or InStr(Lasernet1.mReport, "PCFK75") > 0 Then
            CType(oRpt.ReportDefinition.ReportObjects("CompanyId"), TextObject).Text = Lasernet1.mCompanyId
            CType(oRpt.ReportDefinition.ReportObjects("CompanyName"), TextObject).Text = Lasernet1.mSigla
            mUseNumber = True
        End If
        ' Mapas personalizados
        If InStr(Lasernet1.mReport, "Personalizado") > 0 Then
            CType(oRpt.ReportDefinition.ReportObjects("CompanyId"), TextObject).Text = Lasernet1.mCompanyId
            mUseNumber = True
        End If

        'desativar os grupos se o filtro por codigo ou por nome estiver selecionado

        If InStr(Lasernet1.mReport, "NORVALIA1") > 0 Or InStr(Lasernet1.mReport, "NORVALIA2") > 0 Then
            ' This check uses the sort captured at entry and hides the first group only for
            ' exactly NOME or CODIGO. sSequence_ValueChanged hides it for any sort starting with
            ' "COD".
            If FichSeq = "NOME" Or FichSeq = "CODIGO" Then
                oRpt.ReportDefinition.Areas("GroupHeaderArea1").AreaFormat.EnableSuppress = True
                oRpt.ReportDefinition.Areas("GroupFooterArea1").AreaFormat.EnableSuppress = True
            End If
        End If

        ' Produtos - caso especial de títulos de colunas
        If Lasernet1.mReport = Lasernet1.mPath8 + "CR_PCFPRO1.rpt" Or Lasernet1.mReport = Lasernet1.mPath8 + "CR_PCFPRO4.rpt" Then
            ' The column headings of the two product reports come from mCol1 to mCol6. The report
            ' objects Prc1 to Prc6 must exist and be text objects.
            Dim po1 As TextObject
            Dim po2 As TextObject
            Dim po3 As TextObject
            Dim po4 As TextObject
            Dim po5 As TextObject
            Dim po6 As TextObject

            po1 = oRpt.ReportDefinition.ReportObjects("Prc1")
            po2 = oRpt.ReportDefinition.ReportObjects("Prc2")
            po3 = oRpt.ReportDefinition.ReportObjects("Prc3")
            po4 = oRpt.ReportDefinition.ReportObjects("Prc4")
            po5 = oRpt.ReportDefinition.ReportObjects("Prc5")
            po6 = oRpt.ReportDefinition.ReportObjects("Prc6")

            po1.Text = Lasernet1.mCol1
            po2.Text = Lasernet1.mCol2
            po3.Text = Lasernet1.mCol3
            po4.Text = Lasernet1.mCol4
            po5.Text = Lasernet1.mCol5
            po6.Text = Lasernet1.mCol6
        End If

        ' When a sort was chosen before opening, the first group's condition field becomes the
        ' field with that name in the main table. The report therefore needs at least one group,
        ' and the main table needs a field with that name.
        If Lasernet1.mSelectedSort <> "" Then
            Dim nome As String = oRpt.Database.Tables(mFichPrincipal).Name
            Dim sequencia As CrystalDecisions.CrystalReports.Engine.SortField = oRpt.DataDefinition.SortFields(mFichPrincipal)
            Dim objField As CrystalDecisions.CrystalReports.Engine.FieldDefinition = oRpt.Database.Tables(mFichPrincipal).Fields.Item(FichSeq)
            oRpt.DataDefinition.Groups(0).ConditionField = objField
        End If

        ' Refresh makes the engine re-read the data with the new locations, filter and grouping
        ' before the viewer shows it.
        oRpt.Refresh()

        'Find Sort Order
        Dim fieldsCount As Integer = oRpt.DataDefinition.SortFields.Count 'Obtain sort fields count

        ' The combo is refilled with the names of the report's sort fields, so the user can pick a
        ' new grouping. It shows the current sort as its text, and the drop-down is sized so that
        ' all entries are visible at once.
        If fieldsCount > 0 Then
            sSequence.Items.Clear()
            For i = 0 To fieldsCount - 1
                sSequence.Items.Add(oRpt.DataDefinition.SortFields(i).Field.Name)

            Next
            sSequence.Text = Lasernet1.mSelectedSort
            sSequence.MaxDropDownItems = fieldsCount
        End If

        ' Se contiver subreport, refresh aos dados

        If Lasernet1.mSubRep <> "" Then
            Dim subReport As CrystalDecisions.CrystalReports.Engine.ReportDocument = New CrystalDecisions.CrystalReports.Engine.ReportDocument()
            ' OpenSubreport works directly on the subreport object named in mSubRep inside oRpt,
            ' pointing its tables at the data files and applying mSubFilter. The second subreport
            ' name is handled the same way.
            OpenSubreport(Lasernet1.mSubRep)
            subReport.Dispose()
        End If
        If Lasernet1.mSubRep2 <> "" Then
            Dim subReport As CrystalDecisions.CrystalReports.Engine.ReportDocument = New CrystalDecisions.CrystalReports.Engine.ReportDocument()
            OpenSubreport(Lasernet1.mSubRep2)
            subReport.Dispose()
        End If

        ' The viewer receives both the document and the same selection formula that was set on the
        ' report.
        CRView1.ReportSource = oRpt
        CRView1.SelectionFormula = Lasernet1.mPrtFilter

        CRView1.Focus()

        ' Landscape reports open at 120 percent zoom, and portrait reports at 150 percent.
        If oRpt.PrintOptions.PaperOrientation = PaperOrientation.Landscape Then
            CRView1.Zoom(120)
        Else
            CRView1.Zoom(150)
        End If

        CRView1.Refresh()
        Me.Cursor = Cursors.Arrow

    End Function
    ''' <summary>
    ''' Dispatches on the key of the clicked tool. The keys must match the tool keys defined on
    ''' Toolbar3. "Ajuda" currently does nothing.
    ''' </summary>
    Private Sub Toolbar3_ToolClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar3.ToolClick
        Dim key As String = e.Tool.Key
        Dim search
        Dim attach As Object
        Select Case key
            Case "Ajuda"

            Case "Pag Ant"
                CRView1.ShowPreviousPage()
            Case "Pag Seg"
                CRView1.ShowNextPage()
            Case "Retorna"
                ' Resets the same shared fields as the Escape key and the closing handlers, then
                ' disposes the form.
                Lasernet1.mSelectedSort = ""
                Lasernet1.mPrtFilter = ""
                Lasernet1.mChangeSeq = True
                Lasernet1.mSubRep = ""
                Lasernet1.mSubRep2 = ""
                Lasernet1.mSubFilter = ""
                Lasernet1.mSummary = False
                Lasernet1.mRepName = ""
                Me.Cursor = Cursors.Arrow
                Me.Dispose()
            Case "Pag 1"
                CRView1.ShowFirstPage()
            Case "Ultima Pag"
                CRView1.ShowLastPage()
            Case "Pesquisa"

                ' The text typed by the user is passed to the viewer's search unchanged. InputBox
                ' returns an empty string when the dialog is cancelled.
                search = InputBox("Pesquisa texto dentro do mapa correntemente no ecrã", "Lasernet 2000")
                CRView1.SearchForText(search)
            Case "Largura"
                ' For the viewer's Zoom method, 1 selects the page-width mode rather than a
                ' percentage.
                CRView1.Zoom(1)
            Case "Imprime"
                CRView1.PrintReport()
            Case "Exporta"
                CRView1.ExportReport()
            Case "Email"
                ' The current report is first written to a PDF whose path is stored in
                ' mAttachFileName. mFunction is then set before the mail form PCFEML is shown
                ' modally.
                xExportToPDF()
                Lasernet1.mFunction = "Mail Report"
                Dim email As New PCFEML
                email.ShowDialog()
            Case "Assinatura"
                ' After exporting the PDF, PCF03.exe is started with mAttachName as its argument,
                ' which is the base name and not the full PDF path. The exe path depends on
                ' mEnvironment. Shell does not wait for the program to finish, and the form is
                ' disposed right away.
                xExportToPDF()
                If Lasernet1.mEnvironment = "Produção" Then
                    attach = Lasernet1.mPrgFolder + "\Beldavel\LaserWin\PCF03.exe " + Lasernet1.mAttachName
                Else
                    attach = "E:\AA2000\PCF03\PCF03\bin\Release\PCF03.exe " + Lasernet1.mAttachName
                End If
                Shell(attach, vbNormalFocus)

                Me.Dispose()
        End Select
    End Sub
    ''' <summary>
    ''' Acts only when the named report object is a subreport and otherwise does nothing. Its tables
    ''' follow the same T or F prefix rule as the main report, and every other table is read from
    ''' mPath1. The subreport document is held as Object, so the member calls on it are late-bound.
    ''' mSubFilter is applied only when it is not blank after trimming.
    ''' </summary>
    Private Sub OpenSubreport(ByVal reportObjectName As String)

        If TypeOf oRpt.ReportDefinition.ReportObjects(reportObjectName) Is SubreportObject Then

            Dim soSubreport As SubreportObject = CType(Me.oRpt.ReportDefinition.ReportObjects(reportObjectName), SubreportObject)

            Dim subReportDoc As Object = soSubreport.OpenSubreport(soSubreport.SubreportName)
            Dim subFile

            ' Set report database and tables

            Dim Counter As Integer
            For Counter = 0 To subReportDoc.Database.Tables.Count - 1
                subFile = subReportDoc.Database.Tables(Counter).Name
                If Mid(subFile, 1, 1) = "T" Or Mid(subFile, 1, 1) = "F" Then
                    subReportDoc.Database.Tables(Counter).Location = Lasernet1.mTempFolder + subFile + ".dbf"
                Else
                    subReportDoc.Database.Tables(Counter).Location = Lasernet1.mPath1 + subFile + ".dbf"
                End If
            Next

            If Trim(Lasernet1.mSubFilter) <> "" Then
                subReportDoc.RecordSelectionFormula = Lasernet1.mSubFilter
            End If
        End If

    End Sub
    ''' <summary>
    ''' Escape performs the same reset and disposal as the Retorna tool, except that the cursor is
    ''' restored to Default.
    ''' </summary>
    Private Sub CRPrint_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Lasernet1.mSelectedSort = ""
            Lasernet1.mPrtFilter = ""
            Lasernet1.mChangeSeq = True
            Lasernet1.mSubRep = ""
            Lasernet1.mSubRep2 = ""
            Lasernet1.mSubFilter = ""
            Lasernet1.mSummary = False
            Lasernet1.mRepName = ""
            Me.Cursor = Cursors.Default
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Resets the same shared fields as FormClosing, except that mSubFilter is left untouched here.
    ''' </summary>
    Private Sub CRPrint_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Lasernet1.mSelectedSort = ""
        Lasernet1.mPrtFilter = ""
        Lasernet1.mChangeSeq = True
        Lasernet1.mSubRep = ""
        Lasernet1.mSubRep2 = ""
        Lasernet1.mSummary = False
        Lasernet1.mRepName = ""
        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Regroups the loaded report when the user picks a different sort field. This happens only
    ''' when sort changes are allowed and the text is not empty. For known reports it first shows or
    ''' hides the first group. It then sets the first group's condition field to the chosen field of
    ''' the main table. The viewer is refreshed in every case.
    ''' </summary>
    Private Sub sSequence_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSequence.ValueChanged
        Dim sequence
        sequence = sSequence.Text
        If Lasernet1.mChangeSeq And sequence <> "" Then

            ' Ajuste para o PCFPRO1
            If Lasernet1.mReport = Lasernet1.mPath8 + "CR_PCFPRO1.rpt" Then
                ' PCFPRO1 shows its first group only when sorted by FAM.
                If sequence = "FAM" Then
                    oRpt.ReportDefinition.Areas("GroupHeaderArea1").AreaFormat.EnableSuppress = False
                    oRpt.ReportDefinition.Areas("GroupFooterArea1").AreaFormat.EnableSuppress = False
                Else
                    oRpt.ReportDefinition.Areas("GroupHeaderArea1").AreaFormat.EnableSuppress = True
                    oRpt.ReportDefinition.Areas("GroupFooterArea1").AreaFormat.EnableSuppress = True
                End If
            End If

            ' Ajuste para o PCFClientes1  - também para o PCFVendedor1
            If Lasernet1.mReport = Lasernet1.mPath8 + "CR_NORVALIA1.rpt" Or Lasernet1.mReport = Lasernet1.mPath8 + "CR_NORVALIA2.rpt" Then
                ' Mid(sequence, 1, 3) matches any field starting with COD, such as CODIGO.
                ' Together with NOME, these sorts hide the first group of the NORVALIA reports,
                ' and any other sort shows it again.
                If sequence = "NOME" Or Mid(sequence, 1, 3) = "COD" Then
                    oRpt.ReportDefinition.Areas("GroupHeaderArea1").AreaFormat.EnableSuppress = True
                    oRpt.ReportDefinition.Areas("GroupFooterArea1").AreaFormat.EnableSuppress = True
                Else
                    oRpt.ReportDefinition.Areas("GroupHeaderArea1").AreaFormat.EnableSuppress = False
                    oRpt.ReportDefinition.Areas("GroupFooterArea1").AreaFormat.EnableSuppress = False
                End If
            End If

            ' Ajuste para PCF150 - Posto Venda
            If Lasernet1.mReport = Lasernet1.mPath8 + "CR_PCF150.rpt" Then
                ' PCF150 hides its first group only for the NUMERO sort, which matches the rule
                ' xPrint uses at load time.
                If sequence = "NUMERO" Then
                    oRpt.ReportDefinition.Areas("GroupHeaderArea1").AreaFormat.EnableSuppress = True
                    oRpt.ReportDefinition.Areas("GroupFooterArea1").AreaFormat.EnableSuppress = True
                Else
                    oRpt.ReportDefinition.Areas("GroupHeaderArea1").AreaFormat.EnableSuppress = False
                    oRpt.ReportDefinition.Areas("GroupFooterArea1").AreaFormat.EnableSuppress = False
                End If
            End If

            ' Ajuste para o PCFPRO2
            If Lasernet1.mReport = Lasernet1.mPath8 + "CR_PCFPRO2.rpt" Then
                ' PCFPRO2 keeps its groups visible only for FAM and REF_GEN.
                If sequence = "FAM" Or sequence = "REF_GEN" Then
                    oRpt.ReportDefinition.Areas("GroupHeaderArea1").AreaFormat.EnableSuppress = False
                    oRpt.ReportDefinition.Areas("GroupFooterArea1").AreaFormat.EnableSuppress = False
                Else
                    oRpt.ReportDefinition.Areas("GroupHeaderArea1").AreaFormat.EnableSuppress = True
                    oRpt.ReportDefinition.Areas("GroupFooterArea1").AreaFormat.EnableSuppress = True
                End If
            End If

            Dim nome As String = oRpt.Database.Tables(mFichPrincipal).Name
            Dim sequencia As CrystalDecisions.CrystalReports.Engine.SortField = Nothing
            ' The sort-field index is checked against the count first. For example, with
            ' mFichPrincipal = 2 and one sort field, sequencia stays Nothing instead of indexing
            ' past the end.
            If mFichPrincipal < oRpt.DataDefinition.SortFields.Count Then sequencia = oRpt.DataDefinition.SortFields(mFichPrincipal)
            Dim objField As CrystalDecisions.CrystalReports.Engine.FieldDefinition
            ' For CR_PCF571, choosing DATA groups the report by the MES field instead. Every other
            ' choice groups by the chosen field itself.
            If Lasernet1.mReport = Lasernet1.mPath8 + "CR_PCF571.rpt" Then
                If sequence = "DATA" Then
                    objField = oRpt.Database.Tables(mFichPrincipal).Fields.Item("MES")
                    oRpt.DataDefinition.Groups(0).ConditionField = objField
                Else
                    objField = oRpt.Database.Tables(mFichPrincipal).Fields.Item(sequence)
                    oRpt.DataDefinition.Groups(0).ConditionField = objField
                End If
            Else
                ' The chosen name is looked up among the main table's fields, so a sort field that
                ' belongs to another table is not found here.
                objField = oRpt.Database.Tables(mFichPrincipal).Fields.Item(sequence)
                oRpt.DataDefinition.Groups(0).ConditionField = objField
            End If
        End If
        ' RefreshReport re-runs the report in the viewer, so the new grouping and suppression take
        ' effect.
        CRView1.RefreshReport()
        CRView1.Focus()
        CRView1.Refresh()
    End Sub

    Function xSendByFax()

    End Function
    ''' <summary>
    ''' Configures oRpt for an export to a disk file in HTML 4.0 format and then runs the export.
    ''' </summary>
    Private Sub ExportToHTML(ByVal file As String, ByVal seperatePages As Boolean, ByVal pageNavigator As Boolean)
        Dim oHtmlOpts As New CrystalDecisions.Shared.HTMLFormatOptions
        Dim oExportOptions As New CrystalDecisions.Shared.ExportOptions
        Dim oDiskFileDestOption As New CrystalDecisions.Shared.DiskFileDestinationOptions

        'Setting all options
        oHtmlOpts.HTMLFileName = file
        oHtmlOpts.HTMLEnableSeparatedPages = seperatePages
        oRpt.ExportOptions.ExportDestinationType = ExportDestinationType.DiskFile
        oRpt.ExportOptions.ExportFormatType = ExportFormatType.HTML40

        oRpt.Export()
    End Sub
    Function xSendByMail()

    End Function

    ''' <summary>
    ''' Chooses the attachment names, then exports oRpt as a PDF. With mUseNumber set, mCliCode "
    ''' 123 " and mNumber "45" give "CLI123-45" and mTempFolder + "CLI123-45.pdf". Otherwise the
    ''' last 13 characters of mReport are used without ".rpt". For example, ...\CR_NORVALIA1.rpt
    ''' gives "NORVALIA1". The Email and Assinatura tools read these names after this call.
    ''' </summary>
    Function xExportToPDF()
        ' to set dynamically-save to file name for use in EMAIL or GED
        ' mUseNumber is True when the report shows the company number
        If mUseNumber = True Then
            Lasernet1.mAttachName = "CLI" + Trim(Lasernet1.mCliCode) + "-" + Trim(Lasernet1.mNumber)
            Lasernet1.mAttachFileName = Lasernet1.mTempFolder + "CLI" + Trim(Lasernet1.mCliCode) + "-" + Trim(Lasernet1.mNumber) + ".pdf"
        Else
            Lasernet1.mAttachName = Microsoft.VisualBasic.Right(Lasernet1.mReport, 13).Replace(".rpt", "")
            Lasernet1.mAttachFileName = Lasernet1.mTempFolder + Trim(Lasernet1.mAttachName) + ".pdf"
        End If
        Dim oDo As New ExportOptions
        Dim oDfo As New DiskFileDestinationOptions
        Dim oPo As New PdfRtfWordFormatOptions

        ' The PDF is written to mAttachFileName, through the destination and format options placed
        ' on the report's own ExportOptions.
        oDfo.DiskFileName = Lasernet1.mAttachFileName
        With oRpt.ExportOptions
            .ExportDestinationType = ExportDestinationType.DiskFile
            .ExportFormatType = ExportFormatType.PortableDocFormat
            .DestinationOptions = oDfo
            .FormatOptions = oPo
        End With
        oRpt.Export()

    End Function

End Class
