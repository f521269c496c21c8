' Stand-in for the ActiveX controls the forms host (PowerEdit, PowerCombo, PowerList, GdPicture Pro 4 imaging and
' viewer, SregoCETPx handheld link). There is no COM here: each is a plain Windows Forms control with the members
' the project calls. OcxState (the designer's saved ActiveX state) is only stored, but for a numeric PowerEdit's
' decimals. GdPicture's TWAIN scanner and the SregoCETPx handheld are devices that are not present: opening them
' fails and a scan acquires no image.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace AxPOWEREDITLib

    Public Class _DPowerEditEvents_KeyDownEvent
        Public keyCode As Short
        Public Sub New(keyCode As Short)
            Me.keyCode = keyCode
        End Sub
    End Class

    Public Class _DPowerEditEvents_KeyPressEvent
        Public keyAscii As Short
        Public Sub New(keyAscii As Short)
            Me.keyAscii = keyAscii
        End Sub
    End Class

    Public Delegate Sub _DPowerEditEvents_KeyDownEventHandler(sender As Object, e As _DPowerEditEvents_KeyDownEvent)
    Public Delegate Sub _DPowerEditEvents_KeyPressEventHandler(sender As Object, e As _DPowerEditEvents_KeyPressEvent)

    ' A numeric box's OcxState in its form's .resx, written as its number of decimals ("2"); the rest of the real
    ' control's saved state is not kept.
    <TypeConverter(GetType(PowerEditState.FromText))>
    Public Class PowerEditState
        Inherits AxHost.State
        Public ReadOnly Decimals As Integer
        Public Sub New(decimals As Integer)
            MyBase.New(Nothing, 1, False, Nothing)
            Me.Decimals = decimals
        End Sub
        Public Class FromText
            Inherits TypeConverter
            Public Overrides Function CanConvertFrom(context As ITypeDescriptorContext, sourceType As Type) As Boolean
                Return sourceType Is GetType(String)
            End Function
            Public Overrides Function ConvertFrom(context As ITypeDescriptorContext, culture As Globalization.CultureInfo, value As Object) As Object
                Return New PowerEditState(CInt(value))
            End Function
        End Class
    End Class

    ' The PowerEdit text box: a TextBox whose Change, KeyDownEvent and KeyPressEvent carry the ActiveX event shapes.
    Public Class AxPowerEdit
        Inherits TextBox
        Implements ISupportInitialize
        ' A box whose OcxState is numeric shows its zero from the start, with no Change event while the form is built.
        Private mState As Object, mLoading As Boolean
        Public Property OcxState As Object
            Get
                Return mState
            End Get
            Set(value As Object)
                mState = value
                mLoading = True
                If TypeOf value Is PowerEditState Then NumberOfDecimalDigits = DirectCast(value, PowerEditState).Decimals
                mLoading = False
            End Set
        End Property
        Public Property NumberDigitGroupingSymbol As String
        ' A box given a number of decimals is a numeric box: it holds zero while nothing else is typed or set.
        Private mDecimals As Integer, mNumeric As Boolean
        Public Property NumberOfDecimalDigits As Integer
            Get
                Return mDecimals
            End Get
            Set(value As Integer)
                mDecimals = value : mNumeric = True
                If Text = "" Then Text = Format(0, If(value > 0, "0." & New String("0"c, value), "0"))
            End Set
        End Property
        Public Property NumberDetectRegionalOptions As Boolean
        Public Property NumberDecimalSymbol As String
        Public Event Change As EventHandler
        Public Event KeyDownEvent As _DPowerEditEvents_KeyDownEventHandler
        Public Event KeyPressEvent As _DPowerEditEvents_KeyPressEventHandler

        Public Property Locked As Boolean
            Get
                Return [ReadOnly]
            End Get
            Set(value As Boolean)
                [ReadOnly] = value
            End Set
        End Property
        Public Property _Text As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
        Public Sub SetFocus()
            Focus()
        End Sub
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If mNumeric AndAlso Text = "" Then NumberOfDecimalDigits = mDecimals : SelectAll() : Return
            MyBase.OnTextChanged(e)
            If Not mLoading Then RaiseEvent Change(Me, EventArgs.Empty)
        End Sub
        ' With handlers attached, Enter reaches them; Tab is a focus key that only moves on.
        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            Dim k = keyData And Keys.KeyCode
            If k = Keys.Return AndAlso (KeyDownEventEvent IsNot Nothing OrElse KeyPressEventEvent IsNot Nothing) Then Return True
            Return MyBase.IsInputKey(keyData)
        End Function
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Tab Then Return
            Dim a As New _DPowerEditEvents_KeyDownEvent(CShort(e.KeyCode))
            RaiseEvent KeyDownEvent(Me, a)
            If a.keyCode = 0 OrElse e.KeyCode = Keys.Return Then e.Handled = True : e.SuppressKeyPress = (a.keyCode = 0)
        End Sub
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            Dim a As New _DPowerEditEvents_KeyPressEvent(CShort(AscW(e.KeyChar)))
            RaiseEvent KeyPressEvent(Me, a)
            If a.keyAscii = 0 Then
                e.Handled = True
            ElseIf a.keyAscii <> AscW(e.KeyChar) Then
                e.KeyChar = ChrW(a.keyAscii)
            End If
            If e.KeyChar = ChrW(13) Then e.Handled = True
            ' A text of blanks (a field laid out as its padding) is typed over from its start.
            If Not e.Handled AndAlso Not Char.IsControl(e.KeyChar) AndAlso Text <> "" AndAlso Text.Trim() = "" Then SelectAll()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace AxPOWERCOMBOLib

    ' One row of a PowerCombo: its column texts; the edit part shows the first column.
    Public Class PowerComboRow
        Public ReadOnly Cells As New List(Of String)
        Default Public Property Cell(col As Integer) As String
            Get
                Return If(col < Cells.Count, Cells(col), "")
            End Get
            Set(value As String)
                While Cells.Count <= col
                    Cells.Add("")
                End While
                Cells(col) = If(value, "")
            End Set
        End Property
        Public Overrides Function ToString() As String
            Return Cell(0)
        End Function
    End Class

    Public Class AxPowerComboBase
        Inherits ComboBox
        Protected Function Row(i As Integer) As PowerComboRow
            While Items.Count <= i
                Items.Add(New PowerComboRow)
            End While
            Return CType(Items(i), PowerComboRow)
        End Function
        Public Property ItemText(row As Integer, col As Integer) As String
            Get
                Return If(row >= 0 AndAlso row < Items.Count, CType(Items(row), PowerComboRow)(col), "")
            End Get
            Set(value As String)
                Me.Row(row)(col) = value
                Invalidate()
            End Set
        End Property
    End Class

    ' The PowerCombo: a drop-down list of rows with several columns (headers from AllHeaderCaptions, ";" between).
    Public Class AxPowerCombo
        Inherits AxPowerComboBase
        Implements ISupportInitialize
        Public Property OcxState As Object
        Public Shadows Property DataSource As Object
        Public Property AllHeaderCaptions As String = ""
        Public Property ColCount As Integer = 1
        Public Event SelChange As EventHandler
        Public Event ClickEvent As EventHandler

        Public Sub New()
            DrawMode = DrawMode.OwnerDrawFixed
        End Sub
        Public Property EditText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
        Public Property MaxVisible As Integer
            Get
                Return MaxDropDownItems
            End Get
            Set(value As Integer)
                MaxDropDownItems = Math.Max(1, Math.Min(100, value))
            End Set
        End Property
        Public Shadows Sub set_ItemText(row As Integer, col As Integer, value As String)
            ItemText(row, col) = value
        End Sub
        Public Sub AddRow()
            Items.Add(New PowerComboRow)
        End Sub
        Public Sub AddItem(text As String)
            Row(Items.Count)(0) = text
        End Sub
        Public Sub Clear()
            Items.Clear()
            Text = ""
        End Sub
        Public Sub SetSelection(row As Integer)
            SelectedIndex = If(row < Items.Count, row, -1)
        End Sub
        ' The row whose column col holds text (from row start on), or -1.
        Public Function FindItem(col As Integer, start As Integer, text As String) As Integer
            For i = Math.Max(0, start) To Items.Count - 1
                If String.Equals(ItemText(i, col), text, StringComparison.CurrentCultureIgnoreCase) Then Return i
            Next
            Return -1
        End Function
        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                Dim r = CType(Items(e.Index), PowerComboRow), cols = Math.Max(1, Math.Max(r.Cells.Count, ColCount))
                Dim w = If(cols = 1, e.Bounds.Width, Math.Max(40, e.Bounds.Width \ 4)), x = e.Bounds.X
                For c = 0 To cols - 1
                    Dim cw = If(c = cols - 1, e.Bounds.Right - x, w)
                    TextRenderer.DrawText(e.Graphics, r(c), e.Font, New Rectangle(x, e.Bounds.Y, cw, e.Bounds.Height), e.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                    x += cw
                Next
            End If
            e.DrawFocusRectangle()
        End Sub
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent SelChange(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent ClickEvent(Me, EventArgs.Empty)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace AxPOWERLISTLib

    ' The PowerList: a list box whose items hold tab-separated columns.
    Public Class AxPowerList
        Inherits ListBox
        Implements ISupportInitialize
        Public Property OcxState As Object
        Public Shadows Property DataSource As Object
        Public Sub Clear()
            Items.Clear()
        End Sub
        Public Sub AddItem(text As String, Optional index As Object = Nothing)
            If index Is Nothing OrElse CInt(index) < 0 OrElse CInt(index) >= Items.Count Then Items.Add(text) Else Items.Insert(CInt(index), text)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace AxSREGOCETPXLib

    ' The connection states that InitializeConnection gives (their numbers are the stand-in's own).
    Public Enum ConnectResult
        CONNECT_SUCCESS = 0
        SERVER_STATUS_RESPONDE = 1
        SERVER_STATUS_DISCONNECTED = 2
        SERVER_STATUS_ERROR = 3
        CONNECT_TIMEOUT = 4
        IP_ADDRESS_REFUSED = 5
        SERVER_WAIT = 6
        SERVER_ENDED = 7
    End Enum

    ' The link to a Windows CE handheld. No handheld is attached here: the connection gives SERVER_STATUS_DISCONNECTED
    ' and every transfer fails.
    Public Class AxSregoCETPx
        Inherits Control
        Implements ISupportInitialize
        Public Property OcxState As Object
        Private m_serial As String
        Public Sub SetSerialNumber(serial As String)
            m_serial = serial
        End Sub
        Public Function InitializeConnection() As ConnectResult
            Return ConnectResult.SERVER_STATUS_DISCONNECTED
        End Function
        Public Sub TerminateConnection()
        End Sub
        Public Function PushFile(source As String, destination As String, overwrite As Boolean) As Boolean
            Return False
        End Function
        Public Function PullFile(source As String, destination As String, overwrite As Boolean) As Boolean
            Return False
        End Function
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace GdPicturePro4

    Public Enum ImagingStatus
        OK = 0
        GenericError = 1
        FileNotFound = 4
    End Enum

    Public Enum TwainState
        Closed = 1
    End Enum

    Public Enum TwainStatus
        TWAIN_SOURCE_OPEN = 4
    End Enum

    Public Enum TwainPixelType
        TWPT_RGB = 2
    End Enum

    Public Enum TifCompression
        CCITT4 = 4
    End Enum

    Public Enum ViewerMouseMode
        Pan = 2
    End Enum

    Public Enum ViewerZoomMode
        ZoomModeFitToControl = 2
        ZoomModePage = 2
    End Enum

End Namespace

Namespace AxGdPicturePro4

    ' Event data of the viewer's key and mouse handlers (the forms declare such handlers without attaching them).
    Public Class __GdViewer_KeyDownControlEvent
        Public keyCode As Short
    End Class

    Public Class __GdViewer_MouseMoveControlEvent
    End Class

    ' The images both controls share, by the handle the code passes between them.
    Friend Module GdImages
        Friend ReadOnly Images As New Dictionary(Of Integer, Image)
        Private m_next As Integer
        Friend Function Add(img As Image) As Integer
            m_next += 1 : Images(m_next) = img : Return m_next
        End Function
        Friend Function [Get](id As Integer) As Image
            Dim img As Image = Nothing
            Images.TryGetValue(id, img)
            Return img
        End Function
        Friend Sub Close(id As Integer)
            Dim img = [Get](id)
            If img IsNot Nothing Then Images.Remove(id) : img.Dispose()
        End Sub
        Friend Function Load(path As String) As Image
            Using f As Image = Image.FromFile(path)
                Return New Bitmap(f)
            End Using
        End Function
        ' Writes a PDF with one page per image (each a JPEG, the page sized to the image at 72 dpi).
        Friend Sub WritePdf(path As String, pages As List(Of Image))
            Dim objs As New List(Of Byte()), enc = System.Text.Encoding.ASCII, kids = ""
            Dim add = Function(o As Byte()) As Integer
                          objs.Add(o) : Return objs.Count
                      End Function
            Dim cat = add(Nothing), tree = add(Nothing)
            For Each img In pages
                Dim jpg As New IO.MemoryStream()
                img.Save(jpg, Imaging.ImageFormat.Jpeg)
                Dim head = enc.GetBytes($"<< /Type /XObject /Subtype /Image /Width {img.Width} /Height {img.Height} /ColorSpace /DeviceRGB /BitsPerComponent 8 /Filter /DCTDecode /Length {jpg.Length} >>" & vbLf & "stream" & vbLf)
                Dim im = add(head.Concat(jpg.ToArray()).Concat(enc.GetBytes(vbLf & "endstream")).ToArray())
                Dim draw = $"q {img.Width} 0 0 {img.Height} 0 0 cm /Im Do Q"
                Dim cs = add(enc.GetBytes($"<< /Length {draw.Length} >>" & vbLf & "stream" & vbLf & draw & vbLf & "endstream"))
                kids &= $"{add(enc.GetBytes($"<< /Type /Page /Parent {tree} 0 R /MediaBox [0 0 {img.Width} {img.Height}] /Resources << /XObject << /Im {im} 0 R >> >> /Contents {cs} 0 R >>"))} 0 R "
            Next
            objs(cat - 1) = enc.GetBytes($"<< /Type /Catalog /Pages {tree} 0 R >>")
            objs(tree - 1) = enc.GetBytes($"<< /Type /Pages /Kids [{kids}] /Count {pages.Count} >>")
            Using f As New IO.FileStream(path, IO.FileMode.Create)
                Dim w = Sub(b As Byte()) f.Write(b, 0, b.Length)
                Dim offsets As New List(Of Long)
                w(enc.GetBytes("%PDF-1.4" & vbLf))
                For i = 0 To objs.Count - 1
                    offsets.Add(f.Position)
                    w(enc.GetBytes($"{i + 1} 0 obj" & vbLf)) : w(objs(i)) : w(enc.GetBytes(vbLf & "endobj" & vbLf))
                Next
                Dim xref = f.Position
                w(enc.GetBytes($"xref" & vbLf & $"0 {objs.Count + 1}" & vbLf & "0000000000 65535 f " & vbLf))
                For Each o In offsets
                    w(enc.GetBytes(o.ToString("0000000000") & " 00000 n " & vbLf))
                Next
                w(enc.GetBytes($"trailer << /Size {objs.Count + 1} /Root {cat} 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf))
            End Using
        End Sub
        ' The pages of a PDF file: the JPEG image of each page where there is one (as WritePdf writes them).
        Friend Function ReadPdf(path As String) As List(Of Image)
            Dim data = IO.File.ReadAllBytes(path), body = System.Text.Encoding.GetEncoding(28591).GetString(data)
            Dim pages As New List(Of Image)
            Dim n = System.Text.RegularExpressions.Regex.Matches(body, "/Type\s*/Page[^s]").Count
            For Each m As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(body, "/DCTDecode[^>]*/Length (\d+)[^>]*>>\s*stream\r?\n")
                Try
                    pages.Add(New Bitmap(Image.FromStream(New IO.MemoryStream(data, m.Index + m.Length, CInt(m.Groups(1).Value)))))
                Catch ex As Exception
                End Try
            Next
            ' If the count of decoded JPEGs differs from the count of page objects, every page is
            ' replaced by an empty one, not only the pages that lack an image. For example, a
            ' 3-page PDF with 2 readable JPEGs gives 3 empty pages, and the viewer shows only the
            ' caption with its page number. GdPicture renders any PDF page instead.
            If pages.Count <> n Then
                pages.Clear()
                For i = 1 To n
                    pages.Add(Nothing)
                Next
            End If
            Return pages
        End Function
    End Module

    ' GdPicture's imaging object: images by handle, file load and save, print, PDF writing. Its TWAIN scanner is
    ' a device that is not present: no source opens and a scan acquires no image.
    Public Class AxImaging
        Inherits Control
        Implements ISupportInitialize
        Private m_current As Integer, m_stat As GdPicturePro4.ImagingStatus, m_license As String
        Private m_errorMessages As Boolean, m_landscape As Boolean
        Private m_pdfFile As String, m_pdfImages As New List(Of Image)
        Public Property OcxState As Object

        ''' <summary>
        ''' The licence is only stored in this stub and nothing reads it, so any value, or none,
        ''' leaves every call working. GdPicture checks the licence before it unlocks its features.
        ''' </summary>
        Public Sub SetLicenseNumber(license As String)
            m_license = license
        End Sub
        Public Function GetStat() As GdPicturePro4.ImagingStatus
            Return m_stat
        End Function
        Public Function GetNativeImage() As Integer
            Return m_current
        End Function
        Public Function SetNativeImage(id As Integer) As GdPicturePro4.ImagingStatus
            m_current = id
            m_stat = If(GdImages.Get(id) Is Nothing, GdPicturePro4.ImagingStatus.GenericError, GdPicturePro4.ImagingStatus.OK)
            Return m_stat
        End Function
        Public Function CloseImage(id As Integer) As GdPicturePro4.ImagingStatus
            GdImages.Close(id)
            If id = m_current Then m_current = 0
            Return GdPicturePro4.ImagingStatus.OK
        End Function
        Public Function CreateImageFromFile(path As String) As Integer
            Try
                m_current = GdImages.Add(GdImages.Load(path))
                m_stat = GdPicturePro4.ImagingStatus.OK
            Catch ex As Exception
                m_current = 0
                m_stat = If(IO.File.Exists(path), GdPicturePro4.ImagingStatus.GenericError, GdPicturePro4.ImagingStatus.FileNotFound)
            End Try
            Return m_current
        End Function
        Private Function Save(path As String, fmt As Imaging.ImageFormat) As GdPicturePro4.ImagingStatus
            Dim img = GdImages.Get(m_current)
            m_stat = GdPicturePro4.ImagingStatus.GenericError
            If img Is Nothing Then Return m_stat
            Try
                If fmt Is Nothing Then WritePdf(path, New List(Of Image) From {img}) Else img.Save(path, fmt)
                m_stat = GdPicturePro4.ImagingStatus.OK
            Catch ex As Exception
            End Try
            Return m_stat
        End Function
        ''' <summary>
        ''' The quality argument is ignored in this stub: the image is saved with GDI+'s default
        ''' JPEG encoder settings, whereas GdPicture encodes at the quality passed in.
        ''' </summary>
        Public Function SaveAsJpeg(path As String, Optional quality As Integer = 75) As GdPicturePro4.ImagingStatus
            Return Save(path, Imaging.ImageFormat.Jpeg)
        End Function
        Public Function SaveAsBmp(path As String) As GdPicturePro4.ImagingStatus
            Return Save(path, Imaging.ImageFormat.Bmp)
        End Function
        ''' <summary>
        ''' Both compression and quality are ignored here. The TIFF gets GDI+'s default compression,
        ''' so a call asking for CCITT4 does not get a CCITT4-compressed file as it would from
        ''' GdPicture.
        ''' </summary>
        Public Function SaveAsTiff(path As String, compression As GdPicturePro4.TifCompression, Optional quality As Integer = 0) As GdPicturePro4.ImagingStatus
            Return Save(path, Imaging.ImageFormat.Tiff)
        End Function
        Public Function SaveAsPng(path As String) As GdPicturePro4.ImagingStatus
            Return Save(path, Imaging.ImageFormat.Png)
        End Function
        Public Function SaveAsGif(path As String) As GdPicturePro4.ImagingStatus
            Return Save(path, Imaging.ImageFormat.Gif)
        End Function
        Public Function SaveAsIco(path As String) As GdPicturePro4.ImagingStatus
            Return Save(path, Imaging.ImageFormat.Icon)
        End Function
        Public Function SaveAsPdf(path As String) As GdPicturePro4.ImagingStatus
            Return Save(path, Nothing)
        End Function
        Public Function MakeThumbnail(width As Integer, height As Integer) As Integer
            Dim img = GdImages.Get(m_current)
            If img Is Nothing Then Return 0
            Return GdImages.Add(img.GetThumbnailImage(width, height, Nothing, IntPtr.Zero))
        End Function
        Public Function PixelGetColor(x As Integer, y As Integer) As Integer
            Dim b = TryCast(GdImages.Get(m_current), Bitmap)
            If b Is Nothing OrElse x < 0 OrElse y < 0 OrElse x >= b.Width OrElse y >= b.Height Then Return 0
            Return b.GetPixel(x, y).ToArgb()
        End Function
        Public Sub ColorGetARGBFromARGBValue(argb As Integer, ByRef a As Byte, ByRef r As Byte, ByRef g As Byte, ByRef b As Byte)
            Dim c = Color.FromArgb(argb)
            a = c.A : r = c.R : g = c.G : b = c.B
        End Sub
        Public Sub CopyToClipboard()
            Dim img = GdImages.Get(m_current)
            If img IsNot Nothing Then Clipboard.SetImage(img)
        End Sub
        Public Sub PrintSetOrientation(orientation As Integer)
            m_landscape = (orientation = 2)
        End Sub
        ' Prints the current image on the default printer, fitted to the page.
        Public Function PrintImage() As GdPicturePro4.ImagingStatus
            Dim img = GdImages.Get(m_current)
            m_stat = GdPicturePro4.ImagingStatus.GenericError
            If img Is Nothing Then Return m_stat
            Try
                Using doc As New Printing.PrintDocument()
                    doc.DefaultPageSettings.Landscape = m_landscape
                    AddHandler doc.PrintPage, Sub(s, e)
                                                  Dim r = e.MarginBounds, k = Math.Min(r.Width / img.Width, r.Height / img.Height)
                                                  e.Graphics.DrawImage(img, r.X, r.Y, CSng(img.Width * k), CSng(img.Height * k))
                                              End Sub
                    doc.Print()
                End Using
                m_stat = GdPicturePro4.ImagingStatus.OK
            Catch ex As Exception
            End Try
            Return m_stat
        End Function

        ' PDF built from images by handle: PdfNewPdf, PdfAddImageFromImageID per page, PdfSavePdf.
        Public Function PdfNewPdf(path As String) As Boolean
            m_pdfFile = path : m_pdfImages.Clear()
            Return True
        End Function
        Public Function PdfAddImageFromImageID(id As Integer) As Integer
            Dim img = GdImages.Get(id)
            If img Is Nothing Then Return 0
            m_pdfImages.Add(New Bitmap(img))
            Return m_pdfImages.Count
        End Function
        Public Function PdfGetImageWidth(n As Integer) As Integer
            Return If(n >= 1 AndAlso n <= m_pdfImages.Count, m_pdfImages(n - 1).Width, 0)
        End Function
        Public Function PdfGetImageHeight(n As Integer) As Integer
            Return If(n >= 1 AndAlso n <= m_pdfImages.Count, m_pdfImages(n - 1).Height, 0)
        End Function
        ''' <summary>
        ''' These four page-layout calls have empty bodies in this stub, whereas GdPicture uses them
        ''' to size pages and place images. PdfSavePdf therefore writes one page per image added
        ''' through PdfAddImageFromImageID, each page sized to its image at 72 dpi, whatever
        ''' dimensions or positions these calls were given.
        ''' </summary>
        Public Sub PdfSetPageDimensions(width As Single, height As Single)
        End Sub
        Public Sub PdfNewPage()
        End Sub
        Public Sub PdfDrawImage(n As Integer, x As Single, y As Single, width As Single, height As Single)
        End Sub
        Public Sub PdfEndPage()
        End Sub
        Public Function PdfSavePdf() As Boolean
            If m_pdfFile Is Nothing OrElse m_pdfImages.Count = 0 Then Return False
            WritePdf(m_pdfFile, m_pdfImages)
            Return True
        End Function

        ' TWAIN: no scanner is attached here.
        Public Function TwainGetDefaultSourceName() As String
            Return ""
        End Function
        Public Function TwainGetSourceName(n As Integer) As String
            Return ""
        End Function
        Public Function TwainGetSourceCount() As Integer
            Return 0
        End Function
        Public Function TwainGetState() As GdPicturePro4.TwainState
            Return GdPicturePro4.TwainState.Closed
        End Function
        Public Function TwainOpenDefaultSource() As Boolean
            Return False
        End Function
        Public Function TwainSelectSource() As Boolean
            Return False
        End Function
        Public Function TwainCloseSource() As Boolean
            Return True
        End Function
        Public Function TwainCloseSourceManager(Optional hwnd As Integer = 0) As Boolean
            Return True
        End Function
        Public Function TwainShowSetupDialogSource(hwnd As Integer) As Boolean
            Return False
        End Function
        Public Sub TwainSetErrorMessage(show As Boolean)
            m_errorMessages = show
        End Sub
        Public Function CreateImageFromTwain(Optional hwnd As Integer = 0) As Integer
            m_stat = GdPicturePro4.ImagingStatus.GenericError
            If m_errorMessages Then MsgBox("Não há nenhum scanner ligado: não foi digitalizada nenhuma imagem.", MsgBoxStyle.Exclamation)
            Return 0
        End Function
        Public Function TwainSetHideUI(hide As Boolean) As Boolean
            Return False
        End Function
        Public Function TwainSetIndicators(show As Boolean) As Boolean
            Return False
        End Function
        Public Function TwainSetAutoBrightness(auto As Boolean) As Boolean
            Return False
        End Function
        Public Function TwainSetCurrentResolution(dpi As Integer) As Boolean
            Return False
        End Function
        Public Function TwainSetCurrentPixelType(t As GdPicturePro4.TwainPixelType) As Boolean
            Return False
        End Function
        Public Function TwainSetCurrentBitDepth(bits As Integer) As Boolean
            Return False
        End Function
        Public Function TwainSetCurrentContrast(contrast As Integer) As Boolean
            Return False
        End Function
        Public Function TwainEnableDuplex(duplex As Boolean) As Boolean
            Return False
        End Function
        Public Function TwainSelectFeeder(feeder As Boolean) As Boolean
            Return False
        End Function
        Public Function TwainSetAutoFeed(auto As Boolean) As Boolean
            Return False
        End Function
        Public Function TwainSetAutoScan(auto As Boolean) As Boolean
            Return False
        End Function
        Public Function TwainSetPaperSize(size As Integer) As Boolean
            Return False
        End Function
        Public Function TwainGetPaperSize() As Integer
            Return 0
        End Function
        Public Function TwainIsFeederSelected() As Boolean
            Return False
        End Function
        Public Function TwainIsAutoFeedOn() As Boolean
            Return False
        End Function
        Public Function TwainHasFeeder() As Boolean
            Return False
        End Function
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' GdPicture's viewer: shows an image (from a file, a handle, the clipboard, or the pages of a PDF) zoomed and
    ' scrolled; raises PageChange and ZoomChanged.
    Public Class AxGdViewer
        Inherits Panel
        Implements ISupportInitialize
        Private ReadOnly m_box As New PictureBox With {.SizeMode = PictureBoxSizeMode.StretchImage}
        Private m_pages As New List(Of Image), m_page As Integer, m_id As Integer, m_zoom As Double = 1, m_mode As GdPicturePro4.ViewerZoomMode
        Private m_caption As String = "", m_license As String
        Public Property OcxState As Object
        Public Property ZoomStep As Integer = 25
        Public Property MouseMode As GdPicturePro4.ViewerMouseMode
        Public Event PageChange As EventHandler
        Public Event ZoomChanged As EventHandler

        Public Sub New()
            AutoScroll = True
            BackColor = SystemColors.AppWorkspace
            Controls.Add(m_box)
        End Sub
        Public Sub SetLicenseNumber(license As String)
            m_license = license
        End Sub
        Public ReadOnly Property NumPages As Integer
            Get
                Return m_pages.Count
            End Get
        End Property
        Public ReadOnly Property Currentpage As Integer
            Get
                Return If(m_pages.Count = 0, 0, m_page + 1)
            End Get
        End Property
        Public ReadOnly Property Zoom As Double
            Get
                Return m_zoom
            End Get
        End Property
        Public Property ZoomMode As GdPicturePro4.ViewerZoomMode
            Get
                Return m_mode
            End Get
            Set(value As GdPicturePro4.ViewerZoomMode)
                m_mode = value
                Dim img = m_box.Image
                If value = 1 Then
                    SetZoomFactor(1)
                ElseIf img IsNot Nothing AndAlso (value = 2 OrElse value = 3) Then
                    Dim kw = Math.Max(1, ClientSize.Width - 4) / img.Width, kh = Math.Max(1, ClientSize.Height - 4) / img.Height
                    SetZoomFactor(If(value = 3, kw, Math.Min(kw, kh)))
                End If
            End Set
        End Property
        Private Sub SetZoomFactor(z As Double)
            m_zoom = Math.Max(0.01, z)
            Dim img = m_box.Image
            m_box.Size = If(img Is Nothing, Size.Empty, New Size(CInt(img.Width * m_zoom), CInt(img.Height * m_zoom)))
            RaiseEvent ZoomChanged(Me, EventArgs.Empty)
        End Sub
        Public Sub SetZoom(percent As Double)
            SetZoomFactor(percent / 100)
        End Sub
        Public Sub ZoomIN()
            SetZoomFactor(m_zoom * (1 + ZoomStep / 100))
        End Sub
        Public Sub ZoomOUT()
            SetZoomFactor(m_zoom / (1 + ZoomStep / 100))
        End Sub

        Private Sub ShowPages(pages As List(Of Image), id As Integer, caption As String)
            m_pages = pages : m_page = 0 : m_id = id : m_caption = caption
            ShowPage()
        End Sub
        Private Sub ShowPage()
            Dim img = If(m_pages.Count = 0, Nothing, m_pages(m_page))
            m_box.Image = img
            If m_id = 0 AndAlso img IsNot Nothing Then m_id = GdImages.Add(New Bitmap(img))
            If m_mode = 0 Then SetZoomFactor(m_zoom) Else ZoomMode = m_mode
            Invalidate()
            RaiseEvent PageChange(Me, EventArgs.Empty)
        End Sub
        Public Function DisplayFromFile(path As String) As GdPicturePro4.ImagingStatus
            Try
                ShowPages(New List(Of Image) From {GdImages.Load(path)}, 0, "")
                Return GdPicturePro4.ImagingStatus.OK
            Catch ex As Exception
                ShowPages(New List(Of Image), 0, IO.Path.GetFileName(path))
                Return GdPicturePro4.ImagingStatus.GenericError
            End Try
        End Function
        ' A PDF's pages are shown where they are JPEG images; other pages show only the file name and page number.
        Public Function DisplayFromPdfFile(path As String) As GdPicturePro4.ImagingStatus
            Try
                ShowPages(ReadPdf(path), 0, IO.Path.GetFileName(path))
                Return GdPicturePro4.ImagingStatus.OK
            Catch ex As Exception
                ShowPages(New List(Of Image), 0, IO.Path.GetFileName(path))
                Return GdPicturePro4.ImagingStatus.GenericError
            End Try
        End Function
        Public Function DisplayFromImageRef(id As Integer) As GdPicturePro4.ImagingStatus
            Dim img = GdImages.Get(id)
            ShowPages(If(img Is Nothing, New List(Of Image), New List(Of Image) From {New Bitmap(img)}), id, "")
            Return If(img Is Nothing, GdPicturePro4.ImagingStatus.GenericError, GdPicturePro4.ImagingStatus.OK)
        End Function
        Public Function SetNativeImage(id As Integer) As GdPicturePro4.ImagingStatus
            Return DisplayFromImageRef(id)
        End Function
        Public Function DisplayFromClipboardData() As GdPicturePro4.ImagingStatus
            If Not Clipboard.ContainsImage() Then Return GdPicturePro4.ImagingStatus.GenericError
            ShowPages(New List(Of Image) From {Clipboard.GetImage()}, 0, "")
            Return GdPicturePro4.ImagingStatus.OK
        End Function
        ' The handle of the image shown (0 when none); the imaging object can use it.
        Public Function GetNativeImage() As Integer
            Return If(m_box.Image Is Nothing, 0, m_id)
        End Function
        Public Sub DisplayFirstFrame()
            GoPage(0)
        End Sub
        Public Sub DisplayLastFrame()
            GoPage(m_pages.Count - 1)
        End Sub
        Public Sub DisplayNextFrame()
            GoPage(m_page + 1)
        End Sub
        Public Sub DisplayPreviousFrame()
            GoPage(m_page - 1)
        End Sub
        Private Sub GoPage(n As Integer)
            If n < 0 OrElse n >= m_pages.Count OrElse n = m_page Then Return
            m_page = n : m_id = 0
            ShowPage()
        End Sub
        Public Sub CloseImage()
            m_box.Image = Nothing : m_pages = New List(Of Image) : m_id = 0 : m_caption = ""
            Invalidate()
        End Sub
        Public Sub Close2Image()
            CloseImage()
        End Sub
        Public Sub Clear()
            CloseImage()
        End Sub
        Public Function ImageClosed() As Boolean
            Return m_box.Image Is Nothing
        End Function
        Public Function GetVScrollBarPosition() As Integer
            Return -AutoScrollPosition.Y
        End Function
        Public Function GetHScrollBarPosition() As Integer
            Return -AutoScrollPosition.X
        End Function
        Public Sub SetVScrollBarPosition(pos As Integer)
            AutoScrollPosition = New Point(GetHScrollBarPosition(), Math.Max(0, pos))
        End Sub
        Public Sub SetHScrollBarPosition(pos As Integer)
            AutoScrollPosition = New Point(Math.Max(0, pos), GetVScrollBarPosition())
        End Sub
        ' The image pixel under the mouse.
        Public Function GetMouseX() As Integer
            Return CInt(m_box.PointToClient(MousePosition).X / m_zoom)
        End Function
        Public Function GetMouseY() As Integer
            Return CInt(m_box.PointToClient(MousePosition).Y / m_zoom)
        End Function
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If m_box.Image Is Nothing AndAlso m_caption <> "" Then
                TextRenderer.DrawText(e.Graphics, m_caption & If(m_pages.Count > 0, $"  ({Currentpage}/{NumPages})", ""), Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
            End If
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
