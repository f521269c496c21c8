' Stand-in for Spire.PDF (Spire.Pdf.PdfDocument): hands on to the PDFsharp package to open and save PDF
' files. Turning a PDF into an Excel workbook is not something this machine can do, and says so.
Imports PdfSharp.Pdf.IO

Namespace Spire.Pdf

    Public Enum FileFormat
        PDF = 0
        XLSX = 1
    End Enum

    Public Class PdfDocument
        Private doc As PdfSharp.Pdf.PdfDocument

        Public Sub LoadFromFile(filename As String, Optional format As FileFormat = FileFormat.PDF)
            doc = PdfReader.Open(filename, PdfDocumentOpenMode.Modify)
        End Sub

        Public Sub SaveToFile(filename As String, Optional format As FileFormat = FileFormat.PDF)
            If format <> FileFormat.PDF Then Throw New NotSupportedException("A conversão de PDF para " & format.ToString() & " não está disponível neste computador.")
            doc.Save(filename)
        End Sub
    End Class

End Namespace
