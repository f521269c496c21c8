' Stand-in for ceTe DynamicPDF (merger, signature field, certificate, AES-128 security, viewer): hands the
' work on to the PDFsharp package, which opens the PDF, adds the signature and certifies it with the
' certificate, encrypts it with the passwords, and saves it. The viewer shows the file's name and pages.
Imports System.Security.Cryptography.X509Certificates
Imports System.Windows.Forms
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports PdfSharp.Pdf.IO
Imports PdfSharp.Pdf.Signatures

Namespace ceTe.DynamicPDF

    Public Enum CertifyingPermission
        NoChangesAllowed = 1
        FormFilling = 2
        AnnotationsAndFormFilling = 3
    End Enum

    Public Enum FontFamily
        Helvetica = 0
    End Enum

    Public Class Certificate
        Friend ReadOnly Cert As X509Certificate2
        Public Sub New(filePath As String, password As String)
            Cert = New X509Certificate2(filePath, password, X509KeyStorageFlags.Exportable)
        End Sub
    End Class

    Public MustInherit Class PageElement
    End Class

    Public Class Page
        Public ReadOnly Property Elements As New List(Of PageElement)
    End Class

End Namespace

Namespace ceTe.DynamicPDF.PageElements

    Public Class FormattedTextAreaStyle
        Public Property Font As ceTe.DynamicPDF.FontFamily
        Public Property FontSize As Single
        Public Sub New(font As ceTe.DynamicPDF.FontFamily, fontSize As Single)
            Me.Font = font : Me.FontSize = fontSize
        End Sub
    End Class

End Namespace

Namespace ceTe.DynamicPDF.PageElements.Forms

    ' A signature field placed on a page (x, y from the page's top left, in points).
    Public Class Signature
        Inherits ceTe.DynamicPDF.PageElement
        Public ReadOnly Property Name As String
        Public ReadOnly Property Rect As XRect
        Public Sub New(name As String, x As Single, y As Single, width As Single, height As Single)
            Me.Name = name : Rect = New XRect(x, y, width, height)
        End Sub
    End Class

End Namespace

Namespace ceTe.DynamicPDF.Cryptography

    Public Class Aes128Security
        Public Property OwnerPassword As String
        Public Property UserPassword As String
        Public Property AllowPrint As Boolean = True
        Public Property AllowEdit As Boolean = True
        Public Property AllowFormFilling As Boolean = True
        Public Property AllowUpdateAnnotsAndFields As Boolean = True
        Public Sub New(ownerPassword As String, userPassword As String)
            Me.OwnerPassword = ownerPassword : Me.UserPassword = userPassword
        End Sub
    End Class

End Namespace

Namespace ceTe.DynamicPDF.Merger

    Public Class MergeDocument
        Private ReadOnly source As String
        Private ReadOnly pageList As New List(Of ceTe.DynamicPDF.Page)
        Private certifyField As String, certifyWith As ceTe.DynamicPDF.Certificate
        Public Property Security As ceTe.DynamicPDF.Cryptography.Aes128Security

        Public Sub New(filePath As String)
            source = filePath
            Using d = PdfReader.Open(filePath, PdfDocumentOpenMode.Import)
                For i = 1 To d.PageCount : pageList.Add(New ceTe.DynamicPDF.Page) : Next
            End Using
        End Sub

        Public ReadOnly Property Pages(index As Integer) As ceTe.DynamicPDF.Page
            Get
                Return pageList(index)
            End Get
        End Property

        ''' <summary>
        ''' The permission argument is ignored, so the document is signed without recording it,
        ''' unlike the real library, which certifies with the given level of allowed changes.
        ''' </summary>
        Public Sub Certify(signatureFieldName As String, certificate As ceTe.DynamicPDF.Certificate, permission As ceTe.DynamicPDF.CertifyingPermission)
            certifyField = signatureFieldName : certifyWith = certificate
        End Sub

        ' Writes the merged document with its signature and security to filePath.
        Public Sub Draw(filePath As String)
            Dim doc = PdfReader.Open(source, PdfDocumentOpenMode.Modify)
            If Security IsNot Nothing Then
                With doc.SecuritySettings
                    .UserPassword = Security.UserPassword : .OwnerPassword = Security.OwnerPassword
                    .PermitPrint = Security.AllowPrint : .PermitFullQualityPrint = Security.AllowPrint
                    .PermitModifyDocument = Security.AllowEdit : .PermitFormsFill = Security.AllowFormFilling
                    .PermitAnnotations = Security.AllowUpdateAnnotsAndFields
                End With
                doc.SecurityHandler.SetEncryption(PdfSharp.Pdf.Security.PdfDefaultEncryption.V4UsingAES)
            End If
            If certifyWith IsNot Nothing Then
                For p = 0 To pageList.Count - 1
                    ' Only Signature elements are read here, and any other element added to a page
                    ' is never written to the output, whereas the real MergeDocument draws every
                    ' element added to its pages.
                    For Each s In pageList(p).Elements.OfType(Of ceTe.DynamicPDF.PageElements.Forms.Signature)()
                        If s.Name <> certifyField Then Continue For
                        Dim signer As New PdfSharpDefaultSigner(certifyWith.Cert, PdfMessageDigestType.SHA256)
                        DigitalSignatureHandler.ForDocument(doc, signer, New DigitalSignatureOptions With {.PageIndex = p, .Rectangle = s.Rect, .Reason = s.Name, .AppName = "PCF03"})
                    Next
                Next
            End If
            doc.Save(filePath)
            doc.Close()
        End Sub
    End Class

End Namespace

Namespace ceTe.DynamicPDF.Viewer

    Public Enum Units
        Points = 0
        Millimeters = 1
    End Enum

    Public Enum Zoom
        FitWidth = 0
        FitPage = 1
    End Enum

    Public Enum NavigationPane
        None = 0
    End Enum

    Public Class ContextMenuShowingEventArgs
        Inherits EventArgs
        Public Property Cancel As Boolean
        Public Property AssignedContextMenu As ContextMenuStrip
    End Class

    ' Shows the open document's file name and page count.
    Public Class PdfViewer
        Inherits UserControl
        Private ReadOnly info As New Label With {.Dock = DockStyle.Fill, .TextAlign = Drawing.ContentAlignment.MiddleCenter}
        Public Property DisplayUnit As Units
        Public Property InitialZoomMode As Nullable(Of Zoom)
        Public Property NavigationPanelWidth As Integer
        Public Property ShowBookmarkIcon As Boolean
        Public Property ShowNavigationPanel As Boolean
        Public Property ShowStatusBar As Boolean
        Public Property ShowThumbnailIcon As Boolean
        Public Property VisibleNavigationPane As NavigationPane
        Public ReadOnly Property FilePath As String = ""
        Public Event ContextMenuShowing As EventHandler(Of ContextMenuShowingEventArgs)

        Public Sub New()
            Controls.Add(info)
        End Sub

        Public Sub Open(filePath As String)
            Dim pages As String
            Try
                Using d = PdfReader.Open(filePath, PdfDocumentOpenMode.InformationOnly)
                    pages = d.PageCount & " página(s)"
                End Using
            Catch ex As PdfReaderException
                pages = "protegido por palavra passe"
            End Try
            _FilePath = filePath
            info.Text = System.IO.Path.GetFileName(filePath) & vbCrLf & pages
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If e.Button <> MouseButtons.Right Then Return
            Dim a As New ContextMenuShowingEventArgs
            RaiseEvent ContextMenuShowing(Me, a)
            If Not a.Cancel AndAlso a.AssignedContextMenu IsNot Nothing Then a.AssignedContextMenu.Show(Me, e.Location)
        End Sub
    End Class

End Namespace
