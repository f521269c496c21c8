' Stand-in for Spire.PDF (Spire.Pdf.PdfDocument): hands on to the PDFsharp package to open and save PDF
' files. Saving as XLSX writes the text lines of the PDF's pages into a plain workbook, one line a row,
' the cells split where the line has " | ", a tab or two or more spaces.
Imports System.IO
Imports System.IO.Compression
Imports System.Security
Imports System.Text
Imports System.Text.RegularExpressions
Imports PdfSharp.Pdf.Content
Imports PdfSharp.Pdf.Content.Objects
Imports PdfSharp.Pdf.IO

Namespace Spire.Pdf

    Public Enum FileFormat
        PDF = 0
        XLSX = 1
    End Enum

    Public Class PdfDocument
        Private doc As PdfSharp.Pdf.PdfDocument

        Public Sub LoadFromFile(filename As String, Optional format As FileFormat = FileFormat.PDF)
            ' The format argument is ignored here, and every file is opened as a PDF in modify
            ' mode, whereas Spire.PDF reads the file in the format it is given.
            doc = PdfReader.Open(filename, PdfDocumentOpenMode.Modify)
        End Sub

        Public Sub SaveToFile(filename As String, Optional format As FileFormat = FileFormat.PDF)
            If format = FileFormat.PDF Then doc.Save(filename) : Return
            Dim lines As New List(Of String)
            For Each page As PdfSharp.Pdf.PdfPage In doc.Pages
                Dim sb As New StringBuilder
                Walk(ContentReader.ReadContent(page), sb, lines)
                If sb.Length > 0 Then lines.Add(sb.ToString())
            Next
            ' Each text line becomes one row of plain inline-string cells, with no fonts,
            ' positions or merged cells, whereas Spire.PDF's own Excel conversion lays out each
            ' page's content with its formatting.
            WriteXlsx(filename, lines.Select(Function(l) Regex.Split(l.Trim(), " \| |\t| {2,}")).ToList())
        End Sub

        ' Text operators add to the current line; a move to a new line or the end of a text block closes it.
        Private Shared Sub Walk(seq As CSequence, sb As StringBuilder, lines As List(Of String))
            For Each item In seq
                If TypeOf item Is CSequence Then Walk(CType(item, CSequence), sb, lines) : Continue For
                Dim op = TryCast(item, COperator)
                If op Is Nothing Then Continue For
                Select Case op.OpCode.Name
                    Case "Tj", "'", """", "TJ"
                        If op.OpCode.Name <> "Tj" AndAlso op.OpCode.Name <> "TJ" AndAlso sb.Length > 0 Then lines.Add(sb.ToString()) : sb.Clear()
                        For Each o In op.Operands
                            If TypeOf o Is CString Then sb.Append(CType(o, CString).Value)
                            If TypeOf o Is CArray Then sb.Append(String.Concat(CType(o, CArray).OfType(Of CString)().Select(Function(s) s.Value)))
                        Next
                    Case "Td", "TD", "T*", "Tm", "ET"
                        If sb.Length > 0 Then lines.Add(sb.ToString()) : sb.Clear()
                End Select
            Next
        End Sub

        Private Shared Sub WriteXlsx(filename As String, rows As List(Of String()))
            If File.Exists(filename) Then File.Delete(filename)
            Dim sheet As New StringBuilder("<?xml version=""1.0"" encoding=""UTF-8""?><worksheet xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main""><sheetData>")
            For r = 0 To rows.Count - 1
                sheet.Append("<row r=""" & (r + 1) & """>")
                For Each c In rows(r)
                    sheet.Append("<c t=""inlineStr""><is><t xml:space=""preserve"">" & SecurityElement.Escape(c) & "</t></is></c>")
                Next
                sheet.Append("</row>")
            Next
            sheet.Append("</sheetData></worksheet>")
            Dim parts As New Dictionary(Of String, String) From {
                {"[Content_Types].xml", "<?xml version=""1.0"" encoding=""UTF-8""?><Types xmlns=""http://schemas.openxmlformats.org/package/2006/content-types""><Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/><Default Extension=""xml"" ContentType=""application/xml""/><Override PartName=""/xl/workbook.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml""/><Override PartName=""/xl/worksheets/sheet1.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml""/></Types>"},
                {"_rels/.rels", "<?xml version=""1.0"" encoding=""UTF-8""?><Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships""><Relationship Id=""rId1"" Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument"" Target=""xl/workbook.xml""/></Relationships>"},
                {"xl/workbook.xml", "<?xml version=""1.0"" encoding=""UTF-8""?><workbook xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main"" xmlns:r=""http://schemas.openxmlformats.org/officeDocument/2006/relationships""><sheets><sheet name=""Sheet1"" sheetId=""1"" r:id=""rId1""/></sheets></workbook>"},
                {"xl/_rels/workbook.xml.rels", "<?xml version=""1.0"" encoding=""UTF-8""?><Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships""><Relationship Id=""rId1"" Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet"" Target=""worksheets/sheet1.xml""/></Relationships>"},
                {"xl/worksheets/sheet1.xml", sheet.ToString()}}
            Using z = New ZipArchive(File.Create(filename), ZipArchiveMode.Create)
                For Each p In parts
                    Using w As New StreamWriter(z.CreateEntry(p.Key).Open(), New UTF8Encoding(False))
                        w.Write(p.Value)
                    End Using
                Next
            End Using
        End Sub
    End Class

End Namespace
