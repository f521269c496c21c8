' Stand-in for Microsoft Office automation (Microsoft.Office.Interop.Excel and .Outlook; CreateObject finds
' them by their ProgId). Office is a host program here: Excel keeps the workbooks the program opens and
' shows nothing; Outlook keeps the mail item the program fills and shows it in a plain window; no mail
' is sent.
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlWindowState
        xlMaximized = -4137
        xlMinimized = -4140
        xlNormal = -4143
    End Enum

    <ProgId("Excel.Application")>
    Public Class Application
        Public Property Visible As Boolean
        Public Property WindowState As XlWindowState = XlWindowState.xlNormal
        Public ReadOnly Property Workbooks As New Workbooks
        ' A file that imports this namespace calls Application.DoEvents(), meaning the Windows Forms one.
        Public Shared Sub DoEvents()
            System.Windows.Forms.Application.DoEvents()
        End Sub
    End Class

    Public Class Workbooks
        Inherits List(Of Workbook)
        Public Function Open(Filename As String) As Workbook
            If Not IO.File.Exists(Filename) Then Throw New IO.FileNotFoundException("Excel: o ficheiro não existe.", Filename)
            Dim wb As New Workbook With {.FullName = Filename}
            Add(wb)
            Return wb
        End Function
    End Class

    Public Class Workbook
        Public Property FullName As String
        Private ReadOnly sheets As New List(Of Worksheet)
        Public ReadOnly Property Worksheets(index As Object) As Worksheet
            Get
                While sheets.Count < CInt(index) : sheets.Add(New Worksheet With {.Name = "Sheet" & (sheets.Count + 1)}) : End While
                Return sheets(CInt(index) - 1)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Public Property Name As String
    End Class

End Namespace

Namespace Microsoft.Office.Interop.Outlook

    Public Enum OlItemType
        olMailItem = 0
    End Enum

    <ProgId("Outlook.Application")>
    Public Class Application
        Public Function CreateItem(ItemType As OlItemType) As Object
            Return New MailItem
        End Function
    End Class

    Public Class Attachments
        Inherits List(Of String)
        Public Shadows Function Add(Source As Object, Optional Type As Object = Nothing, Optional Position As Object = Nothing, Optional DisplayName As Object = Nothing) As String
            Dim f = CStr(Source)
            If Not IO.File.Exists(f) Then Throw New IO.FileNotFoundException("Outlook: o anexo não existe.", f)
            MyBase.Add(f)
            Return f
        End Function
    End Class

    ' A mail item: it keeps what the program puts in and shows it; it is never sent.
    Public Class MailItem
        Public Property [To] As String = ""
        Public Property CC As String = ""
        Public Property BCC As String = ""
        Public Property Subject As String = ""
        Public Property Body As String = ""
        Public Property HTMLBody As String = ""
        Public ReadOnly Property Attachments As New Attachments

        Public Sub Display(Optional Modal As Object = False)
            Dim f As New Form With {.Text = "Mensagem (não enviada): " & Subject, .Width = 640, .Height = 480}
            f.Controls.Add(New TextBox With {.Multiline = True, .ReadOnly = True, .Dock = DockStyle.Fill, .ScrollBars = ScrollBars.Both,
                .Text = "Para: " & [To] & vbCrLf & "Cc: " & CC & vbCrLf & "Bcc: " & BCC & vbCrLf & "Assunto: " & Subject & vbCrLf &
                        "Anexos: " & String.Join("; ", Attachments) & vbCrLf & vbCrLf & If(HTMLBody <> "", HTMLBody, Body)})
            If CBool(Modal) Then f.ShowDialog() Else f.Show()
        End Sub
    End Class

End Namespace
