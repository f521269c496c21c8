' Stand-in for the C1Excel workbook library (C1.C1Excel): an in-memory book of sheets, cells and styles,
' written to a real .xls/.xlsx file (and read back) through NPOI.
Imports System.Drawing
Imports System.IO
Imports NPOI.SS.UserModel

Namespace C1.C1Excel
    Public Enum XLAlignHorzEnum : General : Left : Center : Right : Fill : Justify : Near : Far : End Enum
    Public Enum XLAlignVertEnum : Top : Center : Bottom : Justify : Undefined : End Enum

    Public Class XLStyle
        Public Property Font As Font
        Public Property ForeColor As Color = Color.Empty
        Public Property BackColor As Color = Color.Empty
        Public Property Format As String = ""
        Public Property AlignHorz As XLAlignHorzEnum = XLAlignHorzEnum.General
        Public Property AlignVert As XLAlignVertEnum = XLAlignVertEnum.Undefined
        Public Property WordWrap As Boolean
        Public Sub New(book As C1XLBook)
        End Sub
        ''' <summary>
        ''' Unlike the library, which translates an Excel number format into a .NET format string,
        ''' this stub returns empty for an empty or General format and otherwise only strips
        ''' backslashes, quotes, "_)" and "[Red]", so format sections and other codes pass through
        ''' unchanged.
        ''' </summary>
        Public Shared Function FormatXLToDotNet(fmt As String) As String
            If String.IsNullOrEmpty(fmt) OrElse fmt = "General" Then Return ""
            Return fmt.Replace("\", "").Replace("""", "").Replace("_)", "").Replace("[Red]", "")
        End Function
    End Class

    Public Class XLCell
        Public Property Value As Object
        Public Property Style As XLStyle
        Public Property Formula As String
    End Class

    Public Class XLRow
        Public Property Height As Integer = -1
        Public Property Style As XLStyle
    End Class

    Public Class XLColumn
        Public Property Width As Integer = -1
        Public Property Style As XLStyle
    End Class

    Public Class XLRowCollection
        Friend S As XLSheet
        Friend L As New List(Of XLRow)
        Public Property Frozen As Integer
        Public ReadOnly Property Count As Integer
            Get
                Return Math.Max(L.Count, S.MaxRow + 1)
            End Get
        End Property
        Default Public ReadOnly Property Item(i As Integer) As XLRow
            Get
                Do While L.Count <= i : L.Add(New XLRow) : Loop
                Return L(i)
            End Get
        End Property
    End Class

    Public Class XLColumnCollection
        Friend S As XLSheet
        Friend L As New List(Of XLColumn)
        Public Property Frozen As Integer
        Public ReadOnly Property Count As Integer
            Get
                Return Math.Max(L.Count, S.MaxCol + 1)
            End Get
        End Property
        Default Public ReadOnly Property Item(i As Integer) As XLColumn
            Get
                Do While L.Count <= i : L.Add(New XLColumn) : Loop
                Return L(i)
            End Get
        End Property
    End Class

    Public Class XLSheet
        Friend Cells As New Dictionary(Of Long, XLCell)
        Friend MaxRow As Integer = -1, MaxCol As Integer = -1
        Public Property Name As String
        Public ReadOnly Property Rows As New XLRowCollection With {.S = Me}
        Public ReadOnly Property Columns As New XLColumnCollection With {.S = Me}
        Default Public ReadOnly Property Item(r As Integer, c As Integer) As XLCell
            Get
                Dim k = CLng(r) << 16 Or c
                Dim x As XLCell = Nothing
                If Not Cells.TryGetValue(k, x) Then
                    x = New XLCell : Cells(k) = x
                    MaxRow = Math.Max(MaxRow, r) : MaxCol = Math.Max(MaxCol, c)
                End If
                Return x
            End Get
        End Property
        Friend Sub New(name As String)
            Me.Name = name
            Rows.S = Me : Columns.S = Me
        End Sub
    End Class

    Public Class XLSheetCollection
        Implements IEnumerable
        Friend L As New List(Of XLSheet)
        Default Public ReadOnly Property Item(i As Integer) As XLSheet
            Get
                Return L(i)
            End Get
        End Property
        Default Public ReadOnly Property Item(name As String) As XLSheet
            Get
                Return L.Find(Function(s) String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return L.Count
            End Get
        End Property
        Public Function Add(name As String) As XLSheet
            Dim s As New XLSheet(name) : L.Add(s) : Return s
        End Function
        Public Sub Clear()
            L.Clear()
        End Sub
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return L.GetEnumerator()
        End Function
    End Class

    Public Class C1XLBook
        Implements IDisposable
        Public ReadOnly Property Sheets As New XLSheetCollection
        Public Property DefaultFont As Font = New Font("Arial", 10)
        Public Sub New()
            Sheets.Add("Sheet1")
        End Sub
        Public Shared Function PixelsToTwips(px As Integer) As Integer
            Return px * 15
        End Function
        Public Shared Function TwipsToPixels(tw As Integer) As Integer
            Return tw \ 15
        End Function
        Public Sub Clear()
            Sheets.Clear() : Sheets.Add("Sheet1")
        End Sub

        Public Sub Save(fileName As String)
            Dim wb = XLFile.NewBook(fileName)
            Dim cache As New Dictionary(Of XLStyle, ICellStyle)
            For Each s As XLSheet In Sheets.L
                Dim ws = wb.CreateSheet(XLFile.SafeName(wb, s.Name))
                For Each kv In s.Cells
                    Dim r = CInt(kv.Key >> 16), c = CInt(kv.Key And &HFFFF)
                    Dim cell = XLFile.GetCell(ws, r, c)
                    If Not String.IsNullOrEmpty(kv.Value.Formula) Then
                        Try
                            cell.SetCellFormula(kv.Value.Formula.TrimStart("="c))
                        Catch
                            cell.SetCellValue(kv.Value.Formula)
                        End Try
                    Else
                        XLFile.SetValue(cell, kv.Value.Value)
                    End If
                    If kv.Value.Style IsNot Nothing Then cell.CellStyle = ToNpoi(wb, kv.Value.Style, cache)
                Next
                For i = 0 To s.Rows.L.Count - 1
                    If s.Rows.L(i).Height >= 0 Then
                        Dim row = If(ws.GetRow(i), ws.CreateRow(i))
                        row.Height = CShort(Math.Min(s.Rows.L(i).Height, 8000))
                    End If
                Next
                For i = 0 To s.Columns.L.Count - 1
                    If s.Columns.L(i).Width >= 0 Then ws.SetColumnWidth(i, Math.Min(255 * 256, TwipsToPixels(s.Columns.L(i).Width) * 256 \ 7))
                Next
                If s.Rows.Frozen > 0 OrElse s.Columns.Frozen > 0 Then ws.CreateFreezePane(s.Columns.Frozen, s.Rows.Frozen)
                ws.ForceFormulaRecalculation = True
            Next
            XLFile.Evaluate(wb)
            XLFile.Write(wb, fileName)
        End Sub

        ''' <summary>
        ''' Only cell values come back in this stub: a formula cell gives its cached result, and
        ''' formulas, styles, row heights, column widths and frozen panes are not read, whereas the
        ''' library loads them with the book.
        ''' </summary>
        Public Sub Load(fileName As String)
            Sheets.Clear()
            Using fs As New FileStream(fileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Dim wb = WorkbookFactory.Create(fs)
                For i = 0 To wb.NumberOfSheets - 1
                    Dim ws = wb.GetSheetAt(i)
                    Dim s = Sheets.Add(ws.SheetName)
                    For Each row As IRow In ws
                        For Each cell In row.Cells
                            Dim v = XLFile.GetValue(cell)
                            If v IsNot Nothing Then s(cell.RowIndex, cell.ColumnIndex).Value = v
                        Next
                    Next
                Next
            End Using
        End Sub

        Private Shared Function ToNpoi(wb As IWorkbook, x As XLStyle, cache As Dictionary(Of XLStyle, ICellStyle)) As ICellStyle
            Dim st As ICellStyle = Nothing
            If cache.TryGetValue(x, st) Then Return st
            st = wb.CreateCellStyle()
            If x.Font IsNot Nothing OrElse x.ForeColor <> Color.Empty Then
                Dim f = wb.CreateFont()
                If x.Font IsNot Nothing Then
                    f.FontName = x.Font.Name : f.FontHeightInPoints = x.Font.SizeInPoints
                    f.IsBold = x.Font.Bold : f.IsItalic = x.Font.Italic
                    If x.Font.Underline Then f.Underline = FontUnderlineType.Single
                End If
                If x.ForeColor <> Color.Empty Then f.Color = XLFile.NearestIndex(x.ForeColor)
                st.SetFont(f)
            End If
            If x.BackColor <> Color.Empty Then
                st.FillForegroundColor = XLFile.NearestIndex(x.BackColor) : st.FillPattern = FillPattern.SolidForeground
            End If
            If Not String.IsNullOrEmpty(x.Format) Then st.DataFormat = wb.CreateDataFormat().GetFormat(x.Format)
            Select Case x.AlignHorz
                Case XLAlignHorzEnum.Left, XLAlignHorzEnum.Near : st.Alignment = HorizontalAlignment.Left
                Case XLAlignHorzEnum.Center : st.Alignment = HorizontalAlignment.Center
                Case XLAlignHorzEnum.Right, XLAlignHorzEnum.Far : st.Alignment = HorizontalAlignment.Right
                Case XLAlignHorzEnum.Fill : st.Alignment = HorizontalAlignment.Fill
                Case XLAlignHorzEnum.Justify : st.Alignment = HorizontalAlignment.Justify
            End Select
            Select Case x.AlignVert
                Case XLAlignVertEnum.Top : st.VerticalAlignment = VerticalAlignment.Top
                Case XLAlignVertEnum.Center : st.VerticalAlignment = VerticalAlignment.Center
                Case XLAlignVertEnum.Bottom : st.VerticalAlignment = VerticalAlignment.Bottom
            End Select
            st.WrapText = x.WordWrap
            cache(x) = st
            Return st
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ' Shared NPOI plumbing for the C1 stand-ins (workbook by extension, typed cell values, plain table read/write).
    Friend Module XLFile
        Friend Function NewBook(fileName As String) As IWorkbook
            If fileName.EndsWith(".xlsx", StringComparison.OrdinalIgnoreCase) Then Return New NPOI.XSSF.UserModel.XSSFWorkbook()
            Return New NPOI.HSSF.UserModel.HSSFWorkbook()
        End Function
        ' Stores each formula's result in the file too, so readers that take cached values see them.
        Friend Sub Evaluate(wb As IWorkbook)
            Dim ev = wb.GetCreationHelper().CreateFormulaEvaluator()
            For i = 0 To wb.NumberOfSheets - 1
                For Each row As IRow In wb.GetSheetAt(i)
                    For Each cell In row.Cells
                        If cell.CellType = CellType.Formula Then
                            Try
                                ev.EvaluateFormulaCell(cell)
                            Catch
                            End Try
                        End If
                    Next
                Next
            Next
        End Sub
        ' A sheet name Excel accepts (no \ / ? * [ ] :, at most 31 characters, unique in the book).
        Friend Function SafeName(wb As IWorkbook, name As String) As String
            Dim n = NPOI.SS.Util.WorkbookUtil.CreateSafeSheetName(If(String.IsNullOrWhiteSpace(name), "Sheet" & (wb.NumberOfSheets + 1), name))
            Dim b = n, i = 2
            Do While wb.GetSheet(n) IsNot Nothing : n = Left(b, 28) & "_" & i : i += 1 : Loop
            Return n
        End Function
        Friend Sub Write(wb As IWorkbook, fileName As String)
            Dim dir = Path.GetDirectoryName(fileName)
            If dir <> "" AndAlso Not Directory.Exists(dir) Then Directory.CreateDirectory(dir)
            Using fs As New FileStream(fileName, FileMode.Create, FileAccess.Write)
                wb.Write(fs)
            End Using
        End Sub
        Friend Function GetCell(ws As ISheet, r As Integer, c As Integer) As ICell
            Dim row = If(ws.GetRow(r), ws.CreateRow(r))
            Return If(row.GetCell(c), row.CreateCell(c))
        End Function
        Friend Sub SetValue(cell As ICell, v As Object)
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return
            Select Case Type.GetTypeCode(v.GetType())
                Case TypeCode.Byte, TypeCode.Int16, TypeCode.Int32, TypeCode.Int64, TypeCode.Single, TypeCode.Double, TypeCode.Decimal, TypeCode.UInt16, TypeCode.UInt32, TypeCode.UInt64, TypeCode.SByte
                    cell.SetCellValue(Convert.ToDouble(v))
                Case TypeCode.Boolean : cell.SetCellValue(CBool(v))
                ' This stub writes a date as dd/MM/yyyy text, so the saved cell is a string and
                ' not the numeric date cell the library writes.
                Case TypeCode.DateTime : cell.SetCellValue(CDate(v).ToString("dd/MM/yyyy"))
                Case Else : cell.SetCellValue(v.ToString())
            End Select
        End Sub
        Friend Function GetValue(cell As ICell) As Object
            Dim t = cell.CellType
            If t = CellType.Formula Then t = cell.CachedFormulaResultType
            Select Case t
                Case CellType.Numeric
                    If DateUtil.IsCellDateFormatted(cell) Then Return cell.DateCellValue
                    Return cell.NumericCellValue
                Case CellType.String : Return cell.StringCellValue
                Case CellType.Boolean : Return cell.BooleanCellValue
                Case Else : Return Nothing
            End Select
        End Function
        Friend Function NearestIndex(c As Color) As Short
            Dim best As Short = NPOI.HSSF.Util.HSSFColor.Automatic.Index, d = Integer.MaxValue
            For Each kv In NPOI.HSSF.Util.HSSFColor.GetIndexHash()
                Dim t = kv.Value.GetTriplet()
                Dim e = (CInt(t(0)) - c.R) ^ 2 + (CInt(t(1)) - c.G) ^ 2 + (CInt(t(2)) - c.B) ^ 2
                If e < d Then d = CInt(e) : best = CShort(kv.Key)
            Next
            Return best
        End Function
        Friend Sub WriteTable(fileName As String, sheetName As String, rows As List(Of Object()))
            Dim wb = NewBook(fileName)
            Dim ws = wb.CreateSheet(SafeName(wb, sheetName))
            For r = 0 To rows.Count - 1
                For c = 0 To rows(r).Length - 1
                    If rows(r)(c) IsNot Nothing Then SetValue(GetCell(ws, r, c), rows(r)(c))
                Next
            Next
            Write(wb, fileName)
        End Sub
        Friend Function ReadTable(fileName As String, sheetName As String) As List(Of Object())
            Dim res As New List(Of Object())
            Using fs As New FileStream(fileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Dim wb = WorkbookFactory.Create(fs)
                Dim ws = If(String.IsNullOrEmpty(sheetName), Nothing, wb.GetSheet(sheetName))
                If ws Is Nothing Then ws = wb.GetSheetAt(0)
                For r = 0 To ws.LastRowNum
                    Dim row = ws.GetRow(r)
                    Dim n = If(row Is Nothing, 0, Math.Max(CInt(row.LastCellNum), 0))
                    Dim line(n - 1) As Object
                    For c = 0 To n - 1
                        Dim cell = row.GetCell(c)
                        If cell IsNot Nothing Then line(c) = GetValue(cell)
                    Next
                    res.Add(line)
                Next
            End Using
            Return res
        End Function
    End Module
End Namespace
