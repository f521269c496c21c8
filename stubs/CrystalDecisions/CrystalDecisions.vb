' Stand-in for Crystal Reports (CrystalDecisions.Shared, CrystalDecisions.CrystalReports.Engine): a plain
' report host, not a renderer. A report file (.rpt) here is a plain text definition, one entry a line:
'   Table=NAME                 a table of the report (the program points its Location at a DBF file)
'   Text=NAME                  a text object (RepName, CompanyId, ...)
'   Subreport=NAME|T1,T2       a subreport and its tables
'   Sort=FIELD                 a sort field (listed in the preview's sequence box)
'   Orientation=Landscape
' Export and the viewer write/show the report's data rows, read from the tables at the locations the
' program set and filtered by its record selection formula; printing goes nowhere and says so.
Imports System.Data
Imports System.IO
Imports System.Text
Imports System.Windows.Forms

Namespace CrystalDecisions.Shared

    Public Enum ExportDestinationType
        NoDestination = 0
        DiskFile = 1
    End Enum

    Public Enum ExportFormatType
        NoFormat = 0
        PortableDocFormat = 5
        HTML40 = 8
    End Enum

    Public Enum PaperOrientation
        DefaultPaperOrientation = 0
        Portrait = 1
        Landscape = 2
    End Enum

    Public Class ExportOptions
        Public Property ExportDestinationType As ExportDestinationType
        Public Property ExportFormatType As ExportFormatType
        Public Property DestinationOptions As Object
        Public Property FormatOptions As Object
    End Class

    Public Class DiskFileDestinationOptions
        Public Property DiskFileName As String
    End Class

    Public Class HTMLFormatOptions
        Public Property HTMLFileName As String
        Public Property HTMLEnableSeparatedPages As Boolean
    End Class

    Public Class PdfRtfWordFormatOptions
    End Class

End Namespace

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Private ReadOnly defTables As New List(Of String)
        Friend Subreports As New Dictionary(Of String, String())(StringComparer.OrdinalIgnoreCase)
        Public Property FileName As String = ""
        Public Property RecordSelectionFormula As String = ""
        Public ReadOnly Property Database As New Database
        Public ReadOnly Property ReportDefinition As New ReportDefinition(Me)
        Public ReadOnly Property DataDefinition As New DataDefinition
        Public ReadOnly Property PrintOptions As New PrintOptions
        Public ReadOnly Property ExportOptions As New CrystalDecisions.Shared.ExportOptions
        Friend ReadOnly SubDocs As New List(Of ReportDocument)

        Public Sub Load(filename As String)
            If Not File.Exists(filename) Then Throw New IOException("Load report failed: " & filename)
            Me.FileName = filename
            For Each line In File.ReadAllLines(filename, Encoding.GetEncoding(1252))
                Dim i = line.IndexOf("="c)
                If i <= 0 OrElse line.StartsWith("'") OrElse line.StartsWith("#") Then Continue For
                Dim k = line.Substring(0, i).Trim().ToLowerInvariant(), v = line.Substring(i + 1).Trim()
                Select Case k
                    Case "table" : Database.Tables.Add(New Table With {.Name = v})
                    Case "text" : ReportDefinition.ReportObjects.Add(New TextObject With {.Name = v})
                    Case "sort" : DataDefinition.SortFields.Add(New SortField With {.Field = New FieldDefinition With {.Name = v}})
                    Case "orientation" : If v.ToLowerInvariant() = "landscape" Then PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
                    Case "subreport"
                        Dim parts = v.Split("|"c)
                        Subreports(parts(0).Trim()) = If(parts.Length > 1, parts(1).Split(","c).Select(Function(s) s.Trim()).ToArray(), New String() {})
                        ReportDefinition.ReportObjects.Add(New SubreportObject With {.Name = parts(0).Trim(), .SubreportName = parts(0).Trim(), .Owner = Me})
                End Select
            Next
        End Sub

        ''' <summary>
        ''' Unlike Crystal Reports, where Refresh reloads the report's data, this does nothing. Rows
        ''' reads the DBF tables afresh on every render anyway.
        ''' </summary>
        Public Sub Refresh()
        End Sub

        ' The report file is read whole at Load: nothing is held open to close or release.
        Public Sub Close()
        End Sub

        Public Sub Dispose()
        End Sub

        ' There is no printer on this machine: the job is reported and nothing is printed.
        Public Sub PrintToPrinter(nCopies As Integer, collated As Boolean, startPageN As Integer, endPageN As Integer)
            MessageBox.Show("Impressão não enviada: não há impressora neste computador (" & PrintOptions.PrinterName & ")." & vbCrLf &
                            Path.GetFileName(FileName) & ": " & RowCount() & " linhas, " & nCopies & " cópia(s).", "Crystal Reports", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Sub

        Public Sub Export()
            Dim target As String = Nothing
            If TypeOf ExportOptions.DestinationOptions Is CrystalDecisions.Shared.DiskFileDestinationOptions Then target = CType(ExportOptions.DestinationOptions, CrystalDecisions.Shared.DiskFileDestinationOptions).DiskFileName
            If TypeOf ExportOptions.FormatOptions Is CrystalDecisions.Shared.HTMLFormatOptions AndAlso String.IsNullOrEmpty(target) Then target = CType(ExportOptions.FormatOptions, CrystalDecisions.Shared.HTMLFormatOptions).HTMLFileName
            If String.IsNullOrEmpty(target) Then Throw New InvalidOperationException("Export: no destination file name was given.")
            ExportTo(target, ExportOptions.ExportFormatType)
        End Sub

        Friend Sub ExportTo(target As String, fmt As CrystalDecisions.Shared.ExportFormatType)
            Dim lines = RenderLines()
            Select Case fmt
                Case CrystalDecisions.Shared.ExportFormatType.PortableDocFormat : PdfOut.Write(target, lines)
                Case CrystalDecisions.Shared.ExportFormatType.HTML40
                    File.WriteAllText(target, "<html><body><pre>" & Net.WebUtility.HtmlEncode(String.Join(vbLf, lines)) & "</pre></body></html>", Encoding.UTF8)
                ' Any other format is written here as plain UTF-8 text lines, one per rendered
                ' line. That includes NoFormat and formats such as Word or Excel that Crystal
                ' Reports would export in their own form.
                Case Else : File.WriteAllLines(target, lines, Encoding.UTF8)
            End Select
        End Sub

        ' The rows of one table, from the location the program gave it, after the selection formula.
        Friend Function Rows(t As Table) As DataTable
            Dim loc = t.Location
            If String.IsNullOrEmpty(loc) OrElse Not loc.ToLowerInvariant().EndsWith(".dbf") OrElse Not File.Exists(loc) Then Return Nothing
            Dim dt = DbfFile.Read(loc, t.Name)
            If Not String.IsNullOrWhiteSpace(RecordSelectionFormula) Then
                Dim f As New Formula(RecordSelectionFormula)
                If f.AppliesTo(dt) Then
                    For Each r In dt.Rows.Cast(Of DataRow)().ToList()
                        If Not f.Matches(r) Then dt.Rows.Remove(r)
                    Next
                End If
            End If
            Dim keys As New List(Of String)
            Dim g = DataDefinition.Groups(0).ConditionField
            If g IsNot Nothing AndAlso dt.Columns.Contains(g.Name) Then keys.Add(g.Name)
            For Each s In DataDefinition.SortFields
                If s.Field IsNot Nothing AndAlso dt.Columns.Contains(s.Field.Name) AndAlso Not keys.Contains(s.Field.Name) Then keys.Add(s.Field.Name)
            Next
            If keys.Count > 0 Then dt.DefaultView.Sort = String.Join(",", keys.Select(Function(k) "[" & k & "]")) : dt = dt.DefaultView.ToTable()
            Return dt
        End Function

        Friend Function RowCount() As Integer
            Return Database.Tables.Sum(Function(t) If(Rows(t)?.Rows.Count, 0))
        End Function

        ' The report as text lines: title objects, then each table's columns and selected rows.
        Friend Function RenderLines() As List(Of String)
            Dim out As New List(Of String)
            out.Add(Path.GetFileName(FileName))
            For Each o In ReportDefinition.ReportObjects.OfType(Of TextObject)()
                If Not String.IsNullOrEmpty(o.Text) Then out.Add(o.Name & ": " & o.Text)
            Next
            Dim detail = Not ReportDefinition.Areas("DetailArea1").AreaFormat.EnableSuppress
            For Each doc In {Me}.Concat(SubDocs)
                For Each t In doc.Database.Tables
                    Dim dt = doc.Rows(t)
                    out.Add("")
                    If dt Is Nothing Then out.Add("[" & t.Name & "] (" & t.Location & ": sem dados)") : Continue For
                    out.Add("[" & t.Name & "] " & dt.Rows.Count & " linhas")
                    If Not detail Then Continue For
                    out.Add(String.Join(" | ", dt.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName)))
                    For Each r As DataRow In dt.Rows
                        out.Add(String.Join(" | ", r.ItemArray.Select(Function(v) If(TypeOf v Is Date, CDate(v).ToString("dd/MM/yyyy"), If(TypeOf v Is Double, CDbl(v).ToString("0.####"), CStr(If(IsDBNull(v), "", v))).Trim()))))
                    Next
                Next
            Next
            Return out
        End Function
    End Class

    Public Class PrintOptions
        Public Property PrinterName As String = ""
        ''' <summary>
        ''' The orientation read from the report file is only stored. Rendering, export and the
        ''' printing message never use it.
        ''' </summary>
        Public Property PaperOrientation As CrystalDecisions.Shared.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Portrait
    End Class

    Public Class Database
        Public ReadOnly Property Tables As New Tables
    End Class

    Public Class Tables
        Inherits List(Of Table)
        Default Public Overloads ReadOnly Property Item(name As String) As Table
            Get
                Return Me.First(Function(t) String.Equals(t.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class Table
        Public Property Name As String
        Public Property Location As String
        Public ReadOnly Property Fields As New DatabaseFieldDefinitions(Me)
    End Class

    Public Class DatabaseFieldDefinitions
        Private ReadOnly owner As Table
        Friend Sub New(t As Table)
            owner = t
        End Sub
        Default Public ReadOnly Property Item(name As String) As FieldDefinition
            Get
                Return New FieldDefinition With {.Name = If(name, ""), .TableName = owner.Name}
            End Get
        End Property
    End Class

    Public Class FieldDefinition
        Public Property Name As String
        Public Property TableName As String
    End Class

    Public Class DataDefinition
        Public ReadOnly Property SortFields As New SortFields
        Public ReadOnly Property Groups As New Groups
    End Class

    Public Class SortFields
        Inherits List(Of SortField)
        ' The program asks for the sort field at a table's index; beyond the report's sort fields
        ' an empty one is given back.
        Default Public Overloads ReadOnly Property Item(index As Integer) As SortField
            Get
                Return If(index >= 0 AndAlso index < Count, MyBase.Item(index), New SortField)
            End Get
        End Property
    End Class

    Public Class SortField
        Public Property Field As FieldDefinition
    End Class

    Public Class Groups
        Private ReadOnly list As New List(Of Group)
        Default Public ReadOnly Property Item(index As Integer) As Group
            Get
                While list.Count <= index : list.Add(New Group) : End While
                Return list(index)
            End Get
        End Property
    End Class

    Public Class Group
        Public Property ConditionField As FieldDefinition
    End Class

    Public Class ReportDefinition
        Private ReadOnly doc As ReportDocument
        Private ReadOnly areaList As New List(Of Area)
        Public ReadOnly Property ReportObjects As New ReportObjects
        Friend Sub New(d As ReportDocument)
            doc = d
        End Sub
        ' Areas are made as they are asked for, by name or by position.
        Public ReadOnly Property Areas(key As Object) As Area
            Get
                If TypeOf key Is String Then
                    Dim a = areaList.FirstOrDefault(Function(x) String.Equals(x.Name, CStr(key), StringComparison.OrdinalIgnoreCase))
                    If a Is Nothing Then a = New Area With {.Name = CStr(key)} : areaList.Add(a)
                    Return a
                End If
                While areaList.Count <= CInt(key) : areaList.Add(New Area With {.Name = "Area" & areaList.Count}) : End While
                Return areaList(CInt(key))
            End Get
        End Property
    End Class

    Public Class ReportObjects
        Inherits List(Of ReportObject)
        ' A text object that the report file does not list is made when first asked for.
        Default Public Overloads ReadOnly Property Item(name As String) As ReportObject
            Get
                Dim o = Me.FirstOrDefault(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase))
                If o Is Nothing Then o = New TextObject With {.Name = name} : Add(o)
                Return o
            End Get
        End Property
    End Class

    Public MustInherit Class ReportObject
        Public Property Name As String
    End Class

    Public Class TextObject
        Inherits ReportObject
        Public Property Text As String = ""
    End Class

    Public Class SubreportObject
        Inherits ReportObject
        Public Property SubreportName As String
        Friend Owner As ReportDocument

        Public Function OpenSubreport(subreportName As String) As ReportDocument
            Dim d As New ReportDocument With {.FileName = subreportName}
            For Each t In Owner.Subreports(subreportName)
                d.Database.Tables.Add(New Table With {.Name = t})
            Next
            Owner.SubDocs.Add(d)
            Return d
        End Function
    End Class

    Public Class Area
        Public Property Name As String
        Public ReadOnly Property AreaFormat As New SectionFormat
        Private ReadOnly list As New List(Of Section)
        Public ReadOnly Property Sections(index As Integer) As Section
            Get
                While list.Count <= index : list.Add(New Section) : End While
                Return list(index)
            End Get
        End Property
    End Class

    Public Class Section
        Public ReadOnly Property SectionFormat As New SectionFormat
    End Class

    Public Class SectionFormat
        Public Property EnableSuppress As Boolean
    End Class

End Namespace

Namespace CrystalDecisions.Windows.Forms

    ' A file that imports CrystalDecisions writes Windows.Forms.DialogResult.OK, meaning the Windows Forms value.
    Public NotInheritable Class DialogResult
        Public Const OK As System.Windows.Forms.DialogResult = System.Windows.Forms.DialogResult.OK
        Private Sub New()
        End Sub
    End Class

    ' The report preview: shows the report's rows as text, a page being 60 lines.
    Public Class CrystalReportViewer
        Inherits UserControl
        Private ReadOnly box As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Dock = DockStyle.Fill, .Font = New Drawing.Font(Drawing.FontFamily.GenericMonospace, 9)}
        Private Const PageLines = 60
        Private page As Integer
        Public Property ActiveViewIndex As Integer
        Public Property CachedPageNumberPerDoc As Integer
        ''' <summary>
        ''' These viewer switches are kept as set but change nothing. This control is a bare text
        ''' box with no toolbar, drill-down, page cache or view tabs.
        ''' </summary>
        Public Property EnableDrillDown As Boolean
        Public Property ShowCloseButton As Boolean
        Public Property ShowExportButton As Boolean
        Public Property ShowGotoPageButton As Boolean
        Public Property ShowPrintButton As Boolean
        Public Property ShowRefreshButton As Boolean
        Public Property ShowTextSearchButton As Boolean
        Public Property SelectionFormula As String = ""
        Private src As Object

        Public Sub New()
            Controls.Add(box)
        End Sub

        Public Property ReportSource As Object
            Get
                Return src
            End Get
            Set(value As Object)
                src = value : RefreshReport()
            End Set
        End Property

        Private ReadOnly Property Doc As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Get
                Return TryCast(src, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            End Get
        End Property

        Public Sub RefreshReport()
            If Doc Is Nothing Then box.Text = "" : Return
            If Not String.IsNullOrWhiteSpace(SelectionFormula) Then Doc.RecordSelectionFormula = SelectionFormula
            box.Lines = Doc.RenderLines().ToArray()
            ShowPage(page)
        End Sub

        Private Sub ShowPage(n As Integer)
            page = Math.Max(0, Math.Min(n, Math.Max(0, box.Lines.Length - 1) \ PageLines))
            If box.Lines.Length = 0 Then Return
            box.SelectionStart = box.GetFirstCharIndexFromLine(page * PageLines) : box.SelectionLength = 0 : box.ScrollToCaret()
        End Sub

        Public Sub ShowFirstPage()
            ShowPage(0)
        End Sub
        Public Sub ShowPreviousPage()
            ShowPage(page - 1)
        End Sub
        Public Sub ShowNextPage()
            ShowPage(page + 1)
        End Sub
        Public Sub ShowLastPage()
            ShowPage(Integer.MaxValue)
        End Sub

        ' 1 fits the page width (the normal size here); other values are percentages.
        Public Sub Zoom(zoomLevel As Integer)
            ' In Crystal Reports 2 fits the whole page. Here 2 gets the same 9-point size as 1,
            ' and any higher value scales the font by that percentage (150 gives 13.5 points).
            box.Font = New Drawing.Font(box.Font.FontFamily, If(zoomLevel <= 2, 9.0F, 9.0F * zoomLevel / 100.0F))
        End Sub

        Public Function SearchForText(text As String) As Boolean
            If String.IsNullOrEmpty(text) Then Return False
            Dim i = box.Text.IndexOf(text, box.SelectionStart + box.SelectionLength, StringComparison.CurrentCultureIgnoreCase)
            If i < 0 Then i = box.Text.IndexOf(text, StringComparison.CurrentCultureIgnoreCase)
            If i < 0 Then Return False
            box.Select(i, text.Length) : box.ScrollToCaret()
            Return True
        End Function

        Public Sub PrintReport()
            ' The Crystal viewer's PrintReport opens a print dialog first. This one goes straight
            ' to PrintToPrinter with one collated copy, which here only shows the "no printer"
            ' message.
            Doc?.PrintToPrinter(1, True, 0, 0)
        End Sub

        ' Asks for a file and writes the report there (.pdf, .htm/.html or text).
        Public Sub ExportReport()
            If Doc Is Nothing Then Return
            Using d As New SaveFileDialog With {.Filter = "PDF (*.pdf)|*.pdf|HTML (*.htm)|*.htm|Texto (*.txt)|*.txt"}
                If d.ShowDialog() <> DialogResult.OK Then Return
                Dim ext = Path.GetExtension(d.FileName).ToLowerInvariant()
                Doc.ExportTo(d.FileName, If(ext = ".pdf", CrystalDecisions.Shared.ExportFormatType.PortableDocFormat, If(ext.StartsWith(".htm"), CrystalDecisions.Shared.ExportFormatType.HTML40, CrystalDecisions.Shared.ExportFormatType.NoFormat)))
            End Using
        End Sub
    End Class

End Namespace
