' Stand-ins for the smaller ComponentOne pieces: C1Sizer (proportional form layout), C1SuperTooltip (tool tips, HTML as plain text),
' C1Schedule (a month/week/day agenda whose appointments are kept and exported/imported as XML),
' C1Pdf (a page drawn with GDI+ and saved as a PDF file) and C1Zip (zip reading through System.IO.Compression).
Imports System.ComponentModel
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms

Namespace C1.Win.C1Sizer
    Public Enum AutoSizeEnum : None : SizerOnly : Grid : End Enum

    ' Keeps every control of a form in proportion to the form's size (and the fonts, when ResizeFonts).
    Public Class C1SizerLight
        Inherits Component
        Implements ISupportInitialize
        Private ReadOnly _orig As New Dictionary(Of Control, Tuple(Of Rectangle, Single))
        Private _base As Size
        Public Property ResizeFonts As Boolean = True
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Sub SetAutoResize(f As Control, value As Boolean)
            If Not value Then Return
            AddHandler f.Layout, Sub(s, e) Record(f)
            AddHandler f.Resize, Sub(s, e) Apply(f)
        End Sub
        Private Sub Record(f As Control)
            If _base.Width > 0 OrElse f.ClientSize.Width = 0 Then Return
            _base = f.ClientSize
            Walk(f, Sub(c) _orig(c) = Tuple.Create(c.Bounds, c.Font.Size))
        End Sub
        Private Sub Apply(f As Control)
            If _base.Width = 0 OrElse f.ClientSize.Width = 0 OrElse f.ClientSize.Height = 0 Then Return
            Dim sx = f.ClientSize.Width / _base.Width, sy = f.ClientSize.Height / _base.Height
            f.SuspendLayout()
            Walk(f, Sub(c)
                        Dim o As Tuple(Of Rectangle, Single) = Nothing
                        If Not _orig.TryGetValue(c, o) OrElse c.Dock <> DockStyle.None OrElse TypeOf c Is TabPage OrElse TypeOf c Is SplitterPanel Then Return
                        Dim b = o.Item1
                        c.Bounds = New Rectangle(CInt(b.X * sx), CInt(b.Y * sy), CInt(b.Width * sx), CInt(b.Height * sy))
                        Dim fs = CSng(o.Item2 * Math.Min(sx, sy))
                        If ResizeFonts AndAlso fs > 1 AndAlso Math.Abs(c.Font.Size - fs) > 0.2 Then c.Font = New Font(c.Font.FontFamily, fs, c.Font.Style)
                    End Sub)
            f.ResumeLayout()
        End Sub
        ' Plain containers are entered; composite controls keep their own inner layout.
        Private Shared Sub Walk(p As Control, a As Action(Of Control))
            For Each c As Control In p.Controls
                a(c)
                If TypeOf c Is Panel OrElse TypeOf c Is GroupBox OrElse TypeOf c Is TabControl OrElse TypeOf c Is TabPage OrElse TypeOf c Is SplitContainer Then
                    If Not TypeOf c Is TableLayoutPanel AndAlso Not TypeOf c Is FlowLayoutPanel Then Walk(c, a)
                End If
            Next
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A container panel; its grid layout string is kept, its children are laid out by the designer's bounds.
    Public Class C1Sizer
        Inherits Panel
        Implements ISupportInitialize
        Public Property GridDefinition As String
        Public Shadows Property AutoSizeMode As AutoSizeEnum
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace C1.Win.C1SuperTooltip
    Public Class C1SuperTooltip
        Inherits Component
        Private ReadOnly _tip As New ToolTip
        ''' <summary>
        ''' Font, RightToLeft and RoundedCorners are only stored here and never reach the ToolTip,
        ''' while C1SuperTooltip uses them when it draws the tip.
        ''' </summary>
        Public Property Font As Font
        Public Property RightToLeft As RightToLeft
        Public Property RoundedCorners As Boolean
        Public Property IsBalloon As Boolean
            Get
                Return _tip.IsBalloon
            End Get
            Set(value As Boolean)
                _tip.IsBalloon = value
            End Set
        End Property
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        ''' <summary>
        ''' Line breaks become new lines, other tags are dropped and entities are decoded, so the
        ''' tip shows plain text, whereas C1SuperTooltip renders the HTML formatting itself.
        ''' </summary>
        Public Sub SetToolTip(c As Control, text As String)
            Dim t = System.Text.RegularExpressions.Regex.Replace(If(text, ""), "<br\s*/?>", vbCrLf, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            _tip.SetToolTip(c, Net.WebUtility.HtmlDecode(System.Text.RegularExpressions.Regex.Replace(t, "<[^>]+>", "")))
        End Sub
        Public Function GetToolTip(c As Control) As String
            Return _tip.GetToolTip(c)
        End Function
    End Class
End Namespace

Namespace C1.C1Schedule
    Public Enum FileFormatEnum : XML : iCal : Binary : End Enum

    Public Class Appointment
        Public Property Subject As String
        Public Property Body As String
        Public Property Location As String
        Public Property Start As Date
        Public Property [End] As Date
    End Class

    Public Class MappingInfo
        Public Property MappingName As String
    End Class
    Public Class ContactMappings
        Public ReadOnly Property TextMapping As New MappingInfo
        Public ReadOnly Property IndexMapping As New MappingInfo
    End Class
    Public Class ContactStorage
        Public ReadOnly Property Mappings As New ContactMappings
        Public Property DataSource As Object
    End Class

    Public Class DataStorage
        Public ReadOnly Property Appointments As New List(Of Appointment)
        Public ReadOnly Property ContactStorage As New ContactStorage
        Friend Changed As Action
        ''' <summary>
        ''' The format argument is ignored and the file is always this XML with round-trip ("o")
        ''' dates, unlike C1Schedule, which writes iCal or binary when asked.
        ''' </summary>
        Public Sub Export(fileName As String, format As FileFormatEnum)
            Dim x As New XElement("Appointments", From a In Appointments Select New XElement("Appointment",
                New XElement("Subject", a.Subject), New XElement("Body", a.Body), New XElement("Location", a.Location),
                New XElement("Start", a.Start.ToString("o")), New XElement("End", a.End.ToString("o"))))
            x.Save(fileName)
        End Sub
        ''' <summary>
        ''' The format argument is ignored here too, so only the XML written by Export can be read
        ''' back.
        ''' </summary>
        Public Sub Import(fileName As String, format As FileFormatEnum)
            Appointments.Clear()
            If Not File.Exists(fileName) Then Return
            For Each e In XElement.Load(fileName).Elements("Appointment")
                Appointments.Add(New Appointment With {.Subject = CStr(e.Element("Subject")), .Body = CStr(e.Element("Body")),
                    .Location = CStr(e.Element("Location")), .Start = Date.Parse(CStr(e.Element("Start")), Nothing, Globalization.DateTimeStyles.RoundtripKind),
                    .End = Date.Parse(CStr(e.Element("End")), Nothing, Globalization.DateTimeStyles.RoundtripKind)})
            Next
            If Changed IsNot Nothing Then Changed()
        End Sub
    End Class

    Public Class CalendarInfo
        Public Property CultureInfo As Globalization.CultureInfo
        Public Property DateFormatString As String
        Public Property DateTimeKind As DateTimeKind
        Public Property StartDayTime As TimeSpan
        Public Property EndDayTime As TimeSpan
        Public Property TimeScale As TimeSpan
        Public Property WeekStart As DayOfWeek
        Public ReadOnly Property Holidays As New List(Of Date)
        Public ReadOnly Property WorkDays As New List(Of DayOfWeek)
    End Class
End Namespace

Namespace C1.C1Schedule.Printing
    Public Enum PrintContextType : Appointment : DateRange : [Select] : End Enum
    Public Class PrintStyle
        Public Property Description As String
        Public Property PreviewImage As Image
        Public Property StyleName As String
        Public Property StyleSource As String
        Public Property Context As PrintContextType
    End Class
    Public Class PrintStyleCollection
        Inherits List(Of PrintStyle)
    End Class
    Public Class PrintInfo
        Public ReadOnly Property PrintStyles As New PrintStyleCollection
    End Class
End Namespace

Namespace C1.Win.C1Schedule
    Public Enum ScheduleViewEnum : DayView : WorkWeekView : WeekView : MonthView : TimeLineView : End Enum

    ' The agenda: the days in view (day, work week, week or month), each day's time slots in the day and work-week
    ' views, with their appointments under them. A double click on a day or a slot opens the appointment editor for a
    ' new appointment there (subject, place, start and end); Guardar adds it to the DataStorage.
    Public Class C1Schedule
        Inherits UserControl
        Implements ISupportInitialize
        Private ReadOnly _list As New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True}
        Private ReadOnly _title As New Label With {.Dock = DockStyle.Top, .Height = 22, .TextAlign = ContentAlignment.MiddleCenter}
        Private _view As ScheduleViewEnum = ScheduleViewEnum.MonthView
        Private _date As Date = Date.Today
        Friend Info As New C1.C1Schedule.CalendarInfo With {.StartDayTime = TimeSpan.FromHours(8), .EndDayTime = TimeSpan.FromHours(18), .TimeScale = TimeSpan.FromMinutes(30)}
        Public ReadOnly Property DataStorage As New C1.C1Schedule.DataStorage
        Public ReadOnly Property PrintInfo As New C1.C1Schedule.Printing.PrintInfo
        Public Property ShowWorkTimeOnly As Boolean
        Public ReadOnly Property CalendarInfo As C1.C1Schedule.CalendarInfo
            Get
                Return Info
            End Get
        End Property
        Public Sub New()
            _list.Columns.Add("Data", 140) : _list.Columns.Add("Assunto", 300) : _list.Columns.Add("Local", 200)
            Controls.Add(_list) : Controls.Add(_title)
            DataStorage.Changed = AddressOf Fill
            AddHandler _list.DoubleClick, AddressOf SlotDoubleClick
            Fill()
        End Sub
        Public Property ViewType As ScheduleViewEnum
            Get
                Return _view
            End Get
            Set(value As ScheduleViewEnum)
                _view = value : Fill()
            End Set
        End Property
        Public Sub GoToDate(d As Date)
            _date = d.Date : Fill()
        End Sub
        Public ReadOnly Property SelectedDate As Date
            Get
                Return _date
            End Get
        End Property
        Private Sub Fill()
            Dim a = _date, b = _date.AddDays(1)
            Select Case _view
                Case ScheduleViewEnum.MonthView : a = New Date(_date.Year, _date.Month, 1) : b = a.AddMonths(1)
                Case ScheduleViewEnum.WeekView, ScheduleViewEnum.WorkWeekView
                    a = _date.AddDays(-((CInt(_date.DayOfWeek) + 6) Mod 7)) : b = a.AddDays(If(_view = ScheduleViewEnum.WeekView, 7, 5))
            End Select
            _title.Text = a.ToString("d") & " - " & b.AddDays(-1).ToString("d")
            Dim slots = _view = ScheduleViewEnum.DayView OrElse _view = ScheduleViewEnum.WorkWeekView
            Dim sc = If(Info.TimeScale > TimeSpan.Zero, Info.TimeScale, TimeSpan.FromMinutes(30))
            _list.BeginUpdate() : _list.Items.Clear()
            Dim d = a
            Do While d < b
                Dim t = d.Add(Info.StartDayTime), dayEnd = If(slots, d.Add(Info.EndDayTime), t.Add(sc))
                Do While t < dayEnd
                    Dim s = If(slots, t, d), e = If(slots, t.Add(sc), d.AddDays(1))
                    _list.Items.Add(New ListViewItem(If(slots, t.ToString("g"), d.ToString("ddd d MMM"))) With {.Tag = t, .BackColor = SystemColors.Control})
                    For Each ap In DataStorage.Appointments.Where(Function(x) x.Start >= s AndAlso x.Start < e).OrderBy(Function(x) x.Start)
                        _list.Items.Add(New ListViewItem(New String() {ap.Start.ToString("g") & " - " & ap.End.ToString("t"), ap.Subject, ap.Location}))
                    Next
                    t = t.Add(sc)
                Loop
                d = d.AddDays(1)
            Loop
            _list.EndUpdate()
        End Sub
        Private Sub SlotDoubleClick(sender As Object, e As EventArgs)
            If _list.SelectedItems.Count = 0 OrElse Not TypeOf _list.SelectedItems(0).Tag Is Date Then Return
            Dim st = CDate(_list.SelectedItems(0).Tag)
            Dim ap As New C1.C1Schedule.Appointment With {.Start = st, .End = st.Add(If(Info.TimeScale > TimeSpan.Zero, Info.TimeScale, TimeSpan.FromMinutes(30)))}
            Using f As New AppointmentForm(ap)
                If f.ShowDialog(FindForm()) <> DialogResult.OK Then Return
            End Using
            DataStorage.Appointments.Add(ap) : Fill()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' The appointment editor: subject, place, start and end.
    Public Class AppointmentForm
        Inherits Form
        Public ReadOnly SubjectBox As New TextBox With {.Left = 80, .Top = 12, .Width = 300}
        Public ReadOnly PlaceBox As New TextBox With {.Left = 80, .Top = 40, .Width = 300}
        Public ReadOnly StartBox As New DateTimePicker With {.Left = 80, .Top = 68, .Width = 160, .Format = DateTimePickerFormat.Custom, .CustomFormat = "dd-MM-yyyy HH:mm"}
        Public ReadOnly EndBox As New DateTimePicker With {.Left = 80, .Top = 96, .Width = 160, .Format = DateTimePickerFormat.Custom, .CustomFormat = "dd-MM-yyyy HH:mm"}
        Public ReadOnly SaveButton As New Button With {.Text = "Guardar", .Left = 200, .Top = 132, .Width = 85, .DialogResult = DialogResult.OK}
        Private ReadOnly _ap As C1.C1Schedule.Appointment
        Public Sub New(ap As C1.C1Schedule.Appointment)
            _ap = ap
            Text = "Compromisso" : ClientSize = New Size(395, 170) : FormBorderStyle = FormBorderStyle.FixedDialog : StartPosition = FormStartPosition.CenterParent
            Dim cancel As New Button With {.Text = "Cancelar", .Left = 295, .Top = 132, .Width = 85, .DialogResult = DialogResult.Cancel}
            For Each l In {New Label With {.Text = "Assunto", .Left = 10, .Top = 15, .Width = 68}, New Label With {.Text = "Local", .Left = 10, .Top = 43, .Width = 68},
                           New Label With {.Text = "Início", .Left = 10, .Top = 71, .Width = 68}, New Label With {.Text = "Fim", .Left = 10, .Top = 99, .Width = 68}}
                Controls.Add(l)
            Next
            Controls.AddRange({SubjectBox, PlaceBox, StartBox, EndBox, SaveButton, cancel})
            StartBox.Value = ap.Start : EndBox.Value = ap.End
            AcceptButton = SaveButton : CancelButton = cancel
        End Sub
        Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
            MyBase.OnFormClosing(e)
            If DialogResult <> DialogResult.OK Then Return
            _ap.Subject = SubjectBox.Text : _ap.Location = PlaceBox.Text : _ap.Start = StartBox.Value : _ap.End = If(EndBox.Value < StartBox.Value, StartBox.Value, EndBox.Value)
        End Sub
    End Class

    ' The month calendar beside the agenda: CalendarDimensions months one under another, each with its title, the day
    ' names and the day numbers (today framed, the chosen day filled); a click on a day moves the agenda to it, a click
    ' The month calendar beside the agenda: picking a day moves the agenda to it.
    Public Class C1Calendar
        Inherits MonthCalendar
        Implements ISupportInitialize
        Private _schedule As C1Schedule
        Public ReadOnly Property CalendarInfo As New C1.C1Schedule.CalendarInfo
        Public Property BorderStyle As BorderStyle
        Public Property CalendarDimensions As Integer
        Public Property Schedule As C1Schedule
            Get
                Return _schedule
            End Get
            Set(value As C1Schedule)
                _schedule = value
                If value IsNot Nothing Then value.Info = CalendarInfo
            End Set
        End Property
        Protected Overrides Sub OnDateSelected(e As DateRangeEventArgs)
            MyBase.OnDateSelected(e)
            If _schedule IsNot Nothing Then _schedule.GoToDate(e.Start)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace C1.C1Pdf
    Public Enum ImageSizeModeEnum : Clip : Stretch : Scale : Tile : End Enum

    ' A one-page PDF document: drawing goes to a page bitmap (points, 612 x 792) saved as a JPEG page.
    Public Class C1PdfDocument
        Inherits Component
        Private _page As Bitmap
        Private Const K As Single = 2 ' pixels per point
        Public ReadOnly Property PageRectangle As RectangleF
            Get
                Return New RectangleF(0, 0, 612, 792)
            End Get
        End Property
        Public Sub Clear()
            _page = New Bitmap(CInt(612 * K), CInt(792 * K))
            _page.SetResolution(72 * K, 72 * K)
            Using gr = Graphics.FromImage(_page) : gr.Clear(Color.White) : End Using
        End Sub
        ''' <summary>
        ''' Text is drawn into the page bitmap, so in the saved file it is part of a JPEG image
        ''' rather than PDF text, and no second page can be added, unlike C1PdfDocument.
        ''' </summary>
        Public Sub DrawString(text As String, font As Font, brush As Brush, p As PointF)
            Using gr = Graphics.FromImage(_page0) : gr.DrawString(text, font, brush, p.X * K, p.Y * K) : End Using
        End Sub
        Public Sub DrawString(text As String, font As Font, brush As Brush, r As RectangleF)
            Using gr = Graphics.FromImage(_page0) : gr.DrawString(text, font, brush, New RectangleF(r.X * K, r.Y * K, r.Width * K, r.Height * K)) : End Using
        End Sub
        ''' <summary>
        ''' The align argument is ignored: Clip always centres the image at its own size, and every
        ''' other mode stretches it over r, so Scale does not keep the aspect ratio and Tile does
        ''' not repeat the image as in C1Pdf.
        ''' </summary>
        Public Sub DrawImage(img As Image, r As RectangleF, align As ContentAlignment, mode As ImageSizeModeEnum)
            If img Is Nothing Then Return
            Using gr = Graphics.FromImage(_page0)
                If mode = ImageSizeModeEnum.Clip Then
                    gr.SetClip(New RectangleF(r.X * K, r.Y * K, r.Width * K, r.Height * K))
                    Dim w = img.Width * K * 72.0F / img.HorizontalResolution, h = img.Height * K * 72.0F / img.VerticalResolution
                    gr.DrawImage(img, r.X * K + (r.Width * K - w) / 2, r.Y * K + (r.Height * K - h) / 2, w, h)
                Else
                    gr.DrawImage(img, New RectangleF(r.X * K, r.Y * K, r.Width * K, r.Height * K))
                End If
            End Using
        End Sub
        Private ReadOnly Property _page0 As Bitmap
            Get
                If _page Is Nothing Then Clear()
                Return _page
            End Get
        End Property
        Public Sub Save(fileName As String)
            Dim jpg As Byte()
            Using ms As New MemoryStream
                _page0.Save(ms, Imaging.ImageFormat.Jpeg) : jpg = ms.ToArray()
            End Using
            Dim content = System.Text.Encoding.ASCII.GetBytes("q 612 0 0 792 0 0 cm /Im0 Do Q")
            Dim objs As New List(Of Byte())
            Dim A = Function(s As String) System.Text.Encoding.ASCII.GetBytes(s)
            objs.Add(A("<< /Type /Catalog /Pages 2 0 R >>"))
            objs.Add(A("<< /Type /Pages /Kids [3 0 R] /Count 1 >>"))
            objs.Add(A("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 612 792] /Resources << /XObject << /Im0 5 0 R >> >> /Contents 4 0 R >>"))
            objs.Add(A("<< /Length " & content.Length & " >>" & vbLf & "stream" & vbLf).Concat(content).Concat(A(vbLf & "endstream")).ToArray())
            objs.Add(A("<< /Type /XObject /Subtype /Image /Width " & _page0.Width & " /Height " & _page0.Height & " /ColorSpace /DeviceRGB /BitsPerComponent 8 /Filter /DCTDecode /Length " & jpg.Length & " >>" & vbLf & "stream" & vbLf).Concat(jpg).Concat(A(vbLf & "endstream")).ToArray())
            Using fs As New FileStream(fileName, FileMode.Create)
                Dim w = Sub(b As Byte()) fs.Write(b, 0, b.Length)
                w(A("%PDF-1.4" & vbLf))
                Dim offs As New List(Of Long)
                For i = 0 To objs.Count - 1
                    offs.Add(fs.Position)
                    w(A((i + 1) & " 0 obj" & vbLf)) : w(objs(i)) : w(A(vbLf & "endobj" & vbLf))
                Next
                Dim x = fs.Position
                w(A("xref" & vbLf & "0 " & (objs.Count + 1) & vbLf & "0000000000 65535 f " & vbLf))
                For Each o In offs : w(A(o.ToString("0000000000") & " 00000 n " & vbLf)) : Next
                w(A("trailer" & vbLf & "<< /Size " & (objs.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & x & vbLf & "%%EOF" & vbLf))
            End Using
        End Sub
    End Class
End Namespace

Namespace C1.C1Zip
    Public Class C1ZipEntry
        Public Property FileName As String
        Public Property [Date] As Date
        Public Property SizeUncompressed As Long
        Public Property SizeCompressed As Long
        Public Property Attributes As FileAttributes = FileAttributes.Archive
    End Class

    Public Class C1ZipEntryCollection
        Implements IEnumerable
        Friend Zip As C1ZipFile
        Friend L As New List(Of C1ZipEntry)
        Public ReadOnly Property Count As Integer
            Get
                Return L.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(i As Integer) As C1ZipEntry
            Get
                Return L(i)
            End Get
        End Property
        Public Sub Extract(entryName As String, destFile As String)
            Using a = Compression.ZipFile.OpenRead(Zip.FileName)
                Dim e = a.Entries.FirstOrDefault(Function(x) String.Equals(x.FullName.Replace("/"c, "\"c), entryName.Replace("/"c, "\"c), StringComparison.OrdinalIgnoreCase))
                If e Is Nothing Then Throw New FileNotFoundException(entryName)
                Dim d = Path.GetDirectoryName(destFile)
                If d <> "" AndAlso Not Directory.Exists(d) Then Directory.CreateDirectory(d)
                Using src = e.Open(), dst As New FileStream(destFile, FileMode.Create)
                    src.CopyTo(dst)
                End Using
            End Using
        End Sub
        Public Sub Add(fileName As String)
            Using a = Compression.ZipFile.Open(Zip.FileName, Compression.ZipArchiveMode.Update)
                Compression.ZipFileExtensions.CreateEntryFromFile(a, fileName, Path.GetFileName(fileName))
            End Using
            Zip.Reload()
        End Sub
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return L.GetEnumerator()
        End Function
    End Class

    Public Class C1ZipFile
        Public Property FileName As String
        Public ReadOnly Property Entries As New C1ZipEntryCollection With {.Zip = Me}
        Public Sub New()
            Entries.Zip = Me
        End Sub
        Public Sub Open(fileName As String)
            Me.FileName = fileName : Reload()
        End Sub
        Public Sub Create(fileName As String)
            Me.FileName = fileName
            Using fs As New FileStream(fileName, FileMode.Create)
                Using a As New Compression.ZipArchive(fs, Compression.ZipArchiveMode.Create) : End Using
            End Using
            Reload()
        End Sub
        Friend Sub Reload()
            Entries.L.Clear()
            Using a = Compression.ZipFile.OpenRead(FileName)
                For Each e In a.Entries
                    Entries.L.Add(New C1ZipEntry With {.FileName = e.FullName.Replace("/"c, "\"c), .Date = e.LastWriteTime.LocalDateTime, .SizeUncompressed = e.Length, .SizeCompressed = e.CompressedLength})
                Next
            End Using
        End Sub
        Public Sub Close()
            Entries.L.Clear()
        End Sub
    End Class
End Namespace
