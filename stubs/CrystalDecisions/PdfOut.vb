' Stand-in helper for Crystal Reports' PDF export: writes the report's text lines into a real PDF
' through PDFsharp (A4, monospaced lines, 60 a page), using a TrueType font found on this machine.
Imports System.IO
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Friend Module PdfOut

    Private Class MachineFonts
        Implements IFontResolver
        Private ReadOnly file As String
        Sub New(f As String)
            file = f
        End Sub
        Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
            Return System.IO.File.ReadAllBytes(file)
        End Function
        Public Function ResolveTypeface(familyName As String, isBold As Boolean, isItalic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
            Return New FontResolverInfo("MachineFont")
        End Function
    End Class

    ''' <summary>
    ''' Unlike Crystal's own PDF export, which keeps the report's layout, fonts and graphics, this
    ''' writes only plain text lines in one font and size.
    ''' </summary>
    Friend Sub Write(target As String, lines As List(Of String))
        If GlobalFontSettings.FontResolver Is Nothing Then
            Dim dirs = {"/usr/share/fonts", Environment.GetFolderPath(Environment.SpecialFolder.Fonts)}.Where(Function(d) d <> "" AndAlso Directory.Exists(d))
            Dim ttf = dirs.SelectMany(Function(d) Directory.GetFiles(d, "*.ttf", SearchOption.AllDirectories)).OrderBy(Function(f) If(f.Contains("Mono"), 0, 1)).FirstOrDefault()
            If ttf Is Nothing Then Throw New IOException("No TrueType font on this machine for the PDF export.")
            GlobalFontSettings.FontResolver = New MachineFonts(ttf)
        End If
        Dim doc As New PdfDocument()
        Dim font As New XFont("MachineFont", 8)
        For i = 0 To Math.Max(0, lines.Count - 1) Step 60
            Dim page = doc.AddPage()
            Using g = XGraphics.FromPdfPage(page)
                For j = i To Math.Min(i + 59, lines.Count - 1)
                    g.DrawString(lines(j), font, XBrushes.Black, 30, 40 + (j - i) * 12)
                Next
            End Using
        Next
        doc.Save(target)
    End Sub

End Module
