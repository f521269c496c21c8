' Stand-in for the FarPoint Spread spreadsheet control (FarPoint.Win.Spread): sheets of cells with values,
' A1 formulas (computed through NPOI), cell types and styles, shown in a DataGridView; opens and saves
' real Excel files through NPOI.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO
Imports System.Windows.Forms
Imports NPOI.SS.UserModel

Namespace FarPoint.Excel
    <Flags> Public Enum ExcelOpenFlags : NoFlagsSet = 0 : DataOnly = 1 : TruncateEmptyRowsAndColumns = 2 : End Enum
    <Flags> Public Enum ExcelSaveFlags : NoFlagsSet = 0 : SaveCustomRowHeaders = 1 : SaveCustomColumnHeaders = 2 : SaveAsFiltered = 4 : SaveAsViewed = 8 : End Enum
End Namespace

Namespace FarPoint.Win
    Public Enum VisualStyles : Auto : [On] : Off : End Enum
End Namespace

Namespace FarPoint.Win.Spread.Model
    Public Enum ReferenceStyle : A1 : R1C1 : End Enum
    Public Enum SelectionUnit : Cell : Row : Column : Sheet : End Enum

    ' The data model of a sheet: the extent of the cells that hold something.
    Public Class DataModel
        Friend S As SheetView
        Public Function NonEmptyRowCount() As Integer
            Return S.Extent().Height
        End Function
        Public Function NonEmptyColumnCount() As Integer
            Return S.Extent().Width
        End Function
        Public Property RowCount As Integer
            Get
                Return S.RowCount
            End Get
            Set(value As Integer)
                S.RowCount = value
            End Set
        End Property
        Public Property ColumnCount As Integer
            Get
                Return S.ColumnCount
            End Get
            Set(value As Integer)
                S.ColumnCount = value
            End Set
        End Property
        Public Function GetValue(r As Integer, c As Integer) As Object
            Return S.GetValue(r, c)
        End Function
    End Class

    Public Class Models
        Friend D As DataModel
        Public ReadOnly Property Data As DataModel
            Get
                Return D
            End Get
        End Property
    End Class
End Namespace

Namespace FarPoint.Win.Spread.CellType
    Public Enum LeadingZero : [Default] : No : Yes : End Enum
    Public Enum CurrencyNegativeFormat : ParenthesisSymbolBefore : SignSymbolBefore : SymbolSignBefore : SymbolBeforeSignAfter : ParenthesisBefore : SignBefore : BeforeSign : AfterSign : SignSpaceBefore : SignSymbolSpaceBefore : End Enum
    Public Enum CurrencyPositiveFormat : CurrencySymbolBefore : CurrencySymbolAfter : CurrencySymbolBeforeSpace : CurrencySymbolAfterSpace : End Enum

    Public MustInherit Class BaseCellType
        Friend MustOverride Function Format(v As Object) As String
        Protected Shared Function Num(v As Object, ByRef d As Double) As Boolean
            If v Is Nothing OrElse TypeOf v Is String AndAlso Not Double.TryParse(CStr(v), d) Then Return False
            Try
                d = Convert.ToDouble(v) : Return True
            Catch
                Return False
            End Try
        End Function
    End Class
    Public Class TextCellType
        Inherits BaseCellType
        Friend Overrides Function Format(v As Object) As String
            Return If(v Is Nothing, "", v.ToString())
        End Function
    End Class
    Public Class NumberCellType
        Inherits BaseCellType
        Public Property DecimalPlaces As Integer = 2
        Public Property DecimalSeparator As String
        Public Property ShowSeparator As Boolean
        Public Property FixedPoint As Boolean = True
        Public Property LeadingZero As LeadingZero
        Friend Overrides Function Format(v As Object) As String
            Dim d As Double
            If Not Num(v, d) Then Return If(v Is Nothing, "", v.ToString())
            Dim s = d.ToString(If(ShowSeparator, "N", "F") & DecimalPlaces)
            If Not String.IsNullOrEmpty(DecimalSeparator) Then s = s.Replace(Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator, DecimalSeparator)
            Return s
        End Function
    End Class
    Public Class CurrencyCellType
        Inherits NumberCellType
        Public Property CurrencySymbol As String = Globalization.CultureInfo.CurrentCulture.NumberFormat.CurrencySymbol
        Public Property ShowCurrencySymbol As Boolean = True
        Public Property NegativeRed As Boolean
        Public Property NegativeFormat As CurrencyNegativeFormat
        Public Property PositiveFormat As CurrencyPositiveFormat
        Friend Overrides Function Format(v As Object) As String
            Dim d As Double
            If Not Num(v, d) Then Return If(v Is Nothing, "", v.ToString())
            Dim s = Math.Abs(d).ToString(If(ShowSeparator, "N", "F") & DecimalPlaces)
            If ShowCurrencySymbol Then s = If(PositiveFormat = CurrencyPositiveFormat.CurrencySymbolBefore OrElse PositiveFormat = CurrencyPositiveFormat.CurrencySymbolBeforeSpace, CurrencySymbol & " " & s, s & " " & CurrencySymbol)
            Return If(d < 0, "-" & s, s)
        End Function
    End Class
    Public Class PercentCellType
        Inherits NumberCellType
        Friend Overrides Function Format(v As Object) As String
            Dim d As Double
            If Not Num(v, d) Then Return If(v Is Nothing, "", v.ToString())
            Return d.ToString("P" & DecimalPlaces)
        End Function
    End Class
End Namespace

Namespace FarPoint.Win.Spread
    Public Enum CellHorizontalAlignment : General : Left : Center : Right : End Enum
    Public Enum DefaultSkins : [Default] : Classic : Colorful1 : Colorful2 : Colorful3 : End Enum
    Public Enum PrintOrientation : Auto : Portrait : Landscape : End Enum
    Public Enum PrintType : All : CellRange : CurrentPage : PageRange : End Enum

    Public Class TipAppearance
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
    End Class

    Public Class PrintMargin
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
    End Class

    Public Class PrintInfo
        Public Property PrintType As PrintType
        Public Property ColStart As Integer
        Public Property ColEnd As Integer = -1
        Public Property RowStart As Integer
        Public Property RowEnd As Integer = -1
        Public Property Orientation As PrintOrientation
        Public Property ShowPrintDialog As Boolean
        Public Property Header As String
        Public Property Footer As String
        Public Property JobName As String
        Public Property Margin As PrintMargin
        Public Property Preview As Boolean
        Public Property UseSmartPrint As Boolean
    End Class

    Public Class StyleInfo
        Public Property BackColor As Color = Color.Empty
        Public Property ForeColor As Color = Color.Empty
        Public Property Font As Font
        Public Property Locked As Boolean
        Public Property Parent As String
        Public Property VisualStyles As FarPoint.Win.VisualStyles
        Public Property HorizontalAlignment As CellHorizontalAlignment
    End Class

    Friend Class CellData
        Public Value As Object, Formula As String, Locked As Boolean?, BackColor As Color = Color.Empty, ForeColor As Color = Color.Empty
        Public CellType As CellType.BaseCellType, HAlign As CellHorizontalAlignment?, Font As Font, Text As String
    End Class

    ' A cell or a block of cells: what is set goes to every cell of the block, what is read comes from its first cell.
    Public Class SpreadCell
        Friend S As SheetView, R1 As Integer, C1 As Integer, R2 As Integer, C2 As Integer
        Private Sub Each1(a As Action(Of CellData))
            If R2 >= S.RowCount Then S.RowCount = R2 + 1
            If C2 >= S.ColumnCount Then S.ColumnCount = C2 + 1
            For r = R1 To R2
                For c = C1 To C2 : a(S.Data(r, c, True)) : Next
            Next
            S.Changed()
        End Sub
        Private ReadOnly Property First As CellData
            Get
                Return If(S.Data(R1, C1, False), New CellData)
            End Get
        End Property
        Public Property Value As Object
            Get
                Return S.GetValue(R1, C1)
            End Get
            Set(v As Object)
                Each1(Sub(d)
                          d.Value = v : d.Formula = Nothing
                      End Sub)
                S.RaiseChanged(R1, C1)
            End Set
        End Property
        Public Property Text As String
            Get
                Return S.GetText(R1, C1)
            End Get
            Set(v As String)
                Each1(Sub(d)
                          Dim n As Double
                          d.Value = If(v IsNot Nothing AndAlso Double.TryParse(v, n) AndAlso (TypeOf d.CellType Is CellType.NumberCellType), CObj(n), v)
                          d.Formula = Nothing
                      End Sub)
                S.RaiseChanged(R1, C1)
            End Set
        End Property
        Public Property Formula As String
            Get
                Return First.Formula
            End Get
            Set(v As String)
                Each1(Sub(d) d.Formula = v)
            End Set
        End Property
        Public Property Locked As Boolean
            Get
                Return First.Locked.GetValueOrDefault()
            End Get
            Set(v As Boolean)
                Each1(Sub(d) d.Locked = v)
            End Set
        End Property
        Public Property BackColor As Color
            Get
                Return First.BackColor
            End Get
            Set(v As Color)
                Each1(Sub(d) d.BackColor = v)
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return First.ForeColor
            End Get
            Set(v As Color)
                Each1(Sub(d) d.ForeColor = v)
            End Set
        End Property
        Public Property Font As Font
            Get
                Return First.Font
            End Get
            Set(v As Font)
                Each1(Sub(d) d.Font = v)
            End Set
        End Property
        Public Property CellType As CellType.BaseCellType
            Get
                Return First.CellType
            End Get
            Set(v As CellType.BaseCellType)
                Each1(Sub(d) d.CellType = v)
            End Set
        End Property
        Public Property HorizontalAlignment As CellHorizontalAlignment
            Get
                Return First.HAlign.GetValueOrDefault()
            End Get
            Set(v As CellHorizontalAlignment)
                Each1(Sub(d) d.HAlign = v)
            End Set
        End Property
    End Class

    Public Class SpreadCells
        Friend S As SheetView
        Default Public ReadOnly Property Item(r As Integer, c As Integer) As SpreadCell
            Get
                Return New SpreadCell With {.S = S, .R1 = r, .C1 = c, .R2 = r, .C2 = c}
            End Get
        End Property
        Default Public ReadOnly Property Item(r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer) As SpreadCell
            Get
                Return New SpreadCell With {.S = S, .R1 = r1, .C1 = c1, .R2 = r2, .C2 = c2}
            End Get
        End Property
        Public Function [Get](r As Integer, c As Integer) As SpreadCell
            Return Item(r, c)
        End Function
    End Class

    Public Class SpreadColumn
        Friend S As SheetView
        Public Property Width As Single = 60
        Public Property Label As String
        Public Property CellType As CellType.BaseCellType
        Public Property HorizontalAlignment As CellHorizontalAlignment
        Public Property BackColor As Color = Color.Empty
        Public Property Resizable As Boolean = True
        Public Property Visible As Boolean = True
        Public Property Locked As Boolean
    End Class

    Public Class SpreadColumns
        Friend S As SheetView
        Friend L As New List(Of SpreadColumn)
        ''' <summary>
        ''' Nothing in this stub reads this object, so setting its width, cell type or colour
        ''' changes no column; in the real control, Columns.Default supplies the defaults for every
        ''' column.
        ''' </summary>
        Public ReadOnly Property [Default] As New SpreadColumn
        Default Public ReadOnly Property Item(i As Integer) As SpreadColumn
            Get
                Do While L.Count <= i : L.Add(New SpreadColumn With {.S = S}) : Loop
                Return L(i)
            End Get
        End Property
        Public Function [Get](i As Integer) As SpreadColumn
            Return Item(i)
        End Function
        Public ReadOnly Property Count As Integer
            Get
                Return If(S Is Nothing, L.Count, S.ColumnCount)
            End Get
        End Property
    End Class

    Public Class SpreadRow
        Public Property Height As Single = 20
        Public Property Visible As Boolean = True
    End Class

    Public Class SpreadRows
        Friend S As SheetView
        Friend L As New List(Of SpreadRow)
        Default Public ReadOnly Property Item(i As Integer) As SpreadRow
            Get
                Do While L.Count <= i : L.Add(New SpreadRow) : Loop
                Return L(i)
            End Get
        End Property
        Public Function [Get](i As Integer) As SpreadRow
            Return Item(i)
        End Function
        Public ReadOnly Property Count As Integer
            Get
                Return S.RowCount
            End Get
        End Property
    End Class

    ' Row header / column header / footer / filter bar areas: their default style, columns and header cells.
    Public Class HeaderArea
        Friend Owner As SheetView
        Public ReadOnly Property DefaultStyle As New StyleInfo
        Public ReadOnly Property Columns As New SpreadColumns
        Friend ReadOnly Labels As New Dictionary(Of Integer, String)
        Public ReadOnly Property Cells As New HeaderCells With {.H = Me}
    End Class
    Public Class HeaderCells
        Friend H As HeaderArea
        ''' <summary>
        ''' The row index r is dropped, so every header row shares one label per column; the real
        ''' Spread keeps a separate cell for each row of a multi-row header.
        ''' </summary>
        Default Public ReadOnly Property Item(r As Integer, c As Integer) As HeaderCell
            Get
                Return New HeaderCell With {.H = H, .C = c}
            End Get
        End Property
    End Class
    Public Class HeaderCell
        Friend H As HeaderArea, C As Integer
        Public Property Text As String
            Get
                Dim s As String = Nothing : H.Labels.TryGetValue(C, s) : Return s
            End Get
            Set(value As String)
                H.Labels(C) = value
                If H.Owner IsNot Nothing Then H.Owner.Changed()
            End Set
        End Property
    End Class

    Public Class SheetViewEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public Sub New(row As Integer, column As Integer)
            Me.Row = row : Me.Column = column
        End Sub
    End Class
    Public Delegate Sub SheetViewEventHandler(sender As Object, e As SheetViewEventArgs)

    Public Class SheetView
        Implements ISupportInitialize
        Public Event CellChanged As SheetViewEventHandler
        Friend Owner As FpSpread
        Friend Store As New Dictionary(Of Long, CellData)
        Private _rowCount As Integer = 500, _colCount As Integer = 26
        Private _dirty As Boolean = True
        Private _calc As Dictionary(Of Long, Object)
        Public Property SheetName As String = "Sheet1"
        Public Property ReferenceStyle As Model.ReferenceStyle
        Public Property ActiveSkin As DefaultSkins
        Public Property SelectionUnit As Model.SelectionUnit
        Public Property AutoGenerateColumns As Boolean
        Public Property PrintInfo As New PrintInfo
        Public ReadOnly Property DefaultStyle As New StyleInfo
        Public ReadOnly Property SheetCornerStyle As New StyleInfo
        Public ReadOnly Property ColumnFooterSheetCornerStyle As New StyleInfo
        Public ReadOnly Property FilterBarHeaderStyle As New StyleInfo
        Public ReadOnly Property RowHeader As New HeaderArea
        Public ReadOnly Property ColumnHeader As New HeaderArea
        Public ReadOnly Property ColumnFooter As New HeaderArea
        Public ReadOnly Property FilterBar As New HeaderArea
        Public ReadOnly Property Cells As New SpreadCells
        Public ReadOnly Property Columns As New SpreadColumns
        Public ReadOnly Property Rows As New SpreadRows
        Public ReadOnly Property Models As New Model.Models
        Public Sub New()
            Cells.S = Me : Columns.S = Me : Rows.S = Me : ColumnHeader.Owner = Me
            Models.D = New Model.DataModel With {.S = Me}
        End Sub
        Public Sub Reset()
            Store.Clear() : Columns.L.Clear() : Rows.L.Clear() : ColumnHeader.Labels.Clear() : Changed()
        End Sub
        Public Property RowCount As Integer
            Get
                Return _rowCount
            End Get
            Set(value As Integer)
                _rowCount = Math.Max(value, 0) : Changed()
            End Set
        End Property
        Public Property ColumnCount As Integer
            Get
                Return _colCount
            End Get
            Set(value As Integer)
                _colCount = Math.Max(value, 0) : Changed()
            End Set
        End Property
        Friend Function Data(r As Integer, c As Integer, create As Boolean) As CellData
            Dim k = CLng(r) << 20 Or c
            Dim d As CellData = Nothing
            If Not Store.TryGetValue(k, d) AndAlso create Then d = New CellData : Store(k) = d
            Return d
        End Function
        Friend Sub Changed()
            _dirty = True
            If Owner IsNot Nothing Then Owner.Reshow(Me)
        End Sub
        Friend Sub RaiseChanged(r As Integer, c As Integer)
            RaiseEvent CellChanged(Me, New SheetViewEventArgs(r, c))
        End Sub
        Friend Function Extent() As Size
            Dim mr = -1, mc = -1
            For Each kv In Store
                If kv.Value.Value Is Nothing AndAlso kv.Value.Formula Is Nothing Then Continue For
                If TypeOf kv.Value.Value Is String AndAlso CStr(kv.Value.Value) = "" Then Continue For
                mr = Math.Max(mr, CInt(kv.Key >> 20)) : mc = Math.Max(mc, CInt(kv.Key And &HFFFFF))
            Next
            Return New Size(mc + 1, mr + 1)
        End Function

        Public Function GetValue(r As Integer, c As Integer) As Object
            Dim d = Data(r, c, False)
            If d Is Nothing Then Return Nothing
            If d.Formula IsNot Nothing Then
                Recalc()
                Dim v As Object = Nothing : _calc.TryGetValue(CLng(r) << 20 Or c, v) : Return v
            End If
            Return d.Value
        End Function
        Public Function GetText(r As Integer, c As Integer) As String
            Dim v = GetValue(r, c)
            If v Is Nothing Then Return ""
            Dim ct = CellTypeOf(r, c)
            Return If(ct Is Nothing, v.ToString(), ct.Format(v))
        End Function
        Public Sub SetValue(r As Integer, c As Integer, v As Object)
            Cells(r, c).Value = v
        End Sub
        Public Sub SetText(r As Integer, c As Integer, v As String)
            Cells(r, c).Text = v
        End Sub
        Friend Function CellTypeOf(r As Integer, c As Integer) As CellType.BaseCellType
            Dim d = Data(r, c, False)
            If d IsNot Nothing AndAlso d.CellType IsNot Nothing Then Return d.CellType
            Return If(c < Columns.L.Count, Columns.L(c).CellType, Nothing)
        End Function

        ' Formulas are computed by building the sheet as a workbook and letting NPOI evaluate every formula cell.
        Private Sub Recalc()
            If Not _dirty AndAlso _calc IsNot Nothing Then Return
            _calc = New Dictionary(Of Long, Object)
            Dim wb = ToWorkbook(New NPOI.HSSF.UserModel.HSSFWorkbook(), False)
            Dim ev = wb.GetCreationHelper().CreateFormulaEvaluator()
            Dim ws = wb.GetSheetAt(0)
            For Each kv In Store
                If kv.Value.Formula Is Nothing Then Continue For
                Dim cell = ws.GetRow(CInt(kv.Key >> 20))?.GetCell(CInt(kv.Key And &HFFFFF))
                If cell Is Nothing OrElse cell.CellType <> NPOI.SS.UserModel.CellType.Formula Then _calc(kv.Key) = "#ERR" : Continue For
                Try
                    Dim cv = ev.Evaluate(cell)
                    Select Case cv.CellType
                        Case NPOI.SS.UserModel.CellType.Numeric : _calc(kv.Key) = cv.NumberValue
                        Case NPOI.SS.UserModel.CellType.String : _calc(kv.Key) = cv.StringValue
                        Case NPOI.SS.UserModel.CellType.Boolean : _calc(kv.Key) = cv.BooleanValue
                        Case Else : _calc(kv.Key) = "#ERR"
                    End Select
                Catch
                    _calc(kv.Key) = "#ERR"
                End Try
            Next
            _dirty = False
        End Sub

        Friend Function ToWorkbook(wb As IWorkbook, styled As Boolean) As IWorkbook
            Dim nm = NPOI.SS.Util.WorkbookUtil.CreateSafeSheetName(If(String.IsNullOrWhiteSpace(SheetName), "Sheet" & (wb.NumberOfSheets + 1), SheetName))
            If wb.GetSheet(nm) IsNot Nothing Then nm = "Sheet" & (wb.NumberOfSheets + 1)
            Dim ws = wb.CreateSheet(nm)
            Dim styles As New Dictionary(Of String, ICellStyle)
            For Each kv In Store
                Dim d = kv.Value
                If d.Value Is Nothing AndAlso d.Formula Is Nothing AndAlso Not styled Then Continue For
                Dim r = CInt(kv.Key >> 20), c = CInt(kv.Key And &HFFFFF)
                Dim row = If(ws.GetRow(r), ws.CreateRow(r))
                Dim cell = row.CreateCell(c)
                If d.Formula IsNot Nothing Then
                    Try
                        cell.SetCellFormula(d.Formula.Trim().TrimStart("="c, "+"c).Replace(" ", ""))
                    Catch
                        cell.SetCellValue(d.Formula)
                    End Try
                ElseIf d.Value IsNot Nothing Then
                    Dim n As Double
                    If TypeOf d.Value Is String Then
                        cell.SetCellValue(CStr(d.Value))
                    ElseIf TypeOf d.Value Is Boolean Then
                        cell.SetCellValue(CBool(d.Value))
                    ElseIf TypeOf d.Value Is Date Then
                        ' Dates are written as dd/MM/yyyy text, not as Excel date serial numbers,
                        ' so Excel does not treat them as dates and OpenExcel reads them back as
                        ' strings.
                        cell.SetCellValue(CDate(d.Value).ToString("dd/MM/yyyy"))
                    ElseIf Double.TryParse(Convert.ToString(d.Value), n) Then
                        cell.SetCellValue(Convert.ToDouble(d.Value))
                    Else
                        cell.SetCellValue(d.Value.ToString())
                    End If
                End If
                If styled AndAlso (d.BackColor <> Color.Empty OrElse d.Font IsNot Nothing OrElse d.ForeColor <> Color.Empty) Then
                    Dim key = d.BackColor.ToArgb() & "|" & d.ForeColor.ToArgb() & "|" & If(d.Font Is Nothing, "", d.Font.ToString())
                    Dim st As ICellStyle = Nothing
                    If Not styles.TryGetValue(key, st) Then
                        st = wb.CreateCellStyle()
                        ' Colours are mapped to the nearest entry of the fixed HSSF palette, even
                        ' when an .xlsx workbook is saved, although that format can hold the exact
                        ' RGB colour.
                        If d.BackColor <> Color.Empty Then st.FillForegroundColor = Nearest(d.BackColor) : st.FillPattern = FillPattern.SolidForeground
                        If d.Font IsNot Nothing OrElse d.ForeColor <> Color.Empty Then
                            Dim f = wb.CreateFont()
                            If d.Font IsNot Nothing Then f.FontName = d.Font.Name : f.FontHeightInPoints = d.Font.SizeInPoints : f.IsBold = d.Font.Bold
                            If d.ForeColor <> Color.Empty Then f.Color = Nearest(d.ForeColor)
                            st.SetFont(f)
                        End If
                        styles(key) = st
                    End If
                    cell.CellStyle = st
                End If
            Next
            If styled Then
                For c = 0 To Columns.L.Count - 1 : ws.SetColumnWidth(c, CInt(Math.Min(Columns.L(c).Width * 256 / 7, 255 * 256))) : Next
            End If
            Return wb
        End Function
        Private Shared Function Nearest(c As Color) As Short
            Dim best As Short = 8, d = Double.MaxValue
            For Each kv In NPOI.HSSF.Util.HSSFColor.GetIndexHash()
                Dim t = kv.Value.GetTriplet()
                Dim e = (CInt(t(0)) - c.R) ^ 2 + (CInt(t(1)) - c.G) ^ 2 + (CInt(t(2)) - c.B) ^ 2
                If e < d Then d = e : best = CShort(kv.Key)
            Next
            Return best
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SheetViewCollection
        Implements IEnumerable
        Friend Owner As FpSpread
        Friend L As New List(Of SheetView)
        Default Public ReadOnly Property Item(i As Integer) As SheetView
            Get
                Return L(i)
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return L.Count
            End Get
        End Property
        Public Sub Add(s As SheetView)
            s.Owner = Owner : L.Add(s) : Owner.Reshow(Nothing)
        End Sub
        Public Sub AddRange(a As SheetView())
            For Each s In a : Add(s) : Next
        End Sub
        Public Sub Clear()
            L.Clear() : Owner.Reshow(Nothing)
        End Sub
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return L.GetEnumerator()
        End Function
    End Class

    ' The spreadsheet control: shows its active sheet in a virtual-mode DataGridView.
    Public Class FpSpread
        Inherits DataGridView
        Implements ISupportInitialize
        Public ReadOnly Property Sheets As New SheetViewCollection
        Public Property About As String
        Public Property TextTipAppearance As TipAppearance
        Public Property AllowColumnMove As Boolean
        Public Property EditModePermanent As Boolean
        Public Property EditModeReplace As Boolean
        Private _active As Integer
        Private _init As Boolean

        Public Sub New()
            Sheets.Owner = Me
            VirtualMode = True : AllowUserToAddRows = False : AllowUserToDeleteRows = False
            RowHeadersWidth = 50 : BackgroundColor = SystemColors.AppWorkspace
        End Sub
        Public Property ActiveSheetIndex As Integer
            Get
                Return _active
            End Get
            Set(value As Integer)
                _active = value : Reshow(Nothing)
            End Set
        End Property
        Public Property ActiveSheet As SheetView
            Get
                If Sheets.Count = 0 Then Sheets.Add(New SheetView)
                Return Sheets(Math.Min(_active, Sheets.Count - 1))
            End Get
            Set(value As SheetView)
                _active = Sheets.L.IndexOf(value) : Reshow(Nothing)
            End Set
        End Property

        Friend Sub Reshow(s As SheetView)
            If _init OrElse Sheets.Count = 0 Then Return
            Dim a = ActiveSheet
            If s IsNot Nothing AndAlso s IsNot a Then Return
            If MyBase.ColumnCount <> a.ColumnCount Then
                If a.ColumnCount = 0 Then MyBase.Rows.Clear()
                MyBase.ColumnCount = a.ColumnCount
            End If
            For c = 0 To a.ColumnCount - 1
                Dim col = MyBase.Columns(c)
                col.SortMode = DataGridViewColumnSortMode.NotSortable
                Dim lab As String = Nothing
                a.ColumnHeader.Labels.TryGetValue(c, lab)
                If lab Is Nothing AndAlso c < a.Columns.L.Count Then lab = a.Columns.L(c).Label
                col.HeaderText = If(lab, ColName(c))
                If c < a.Columns.L.Count Then col.Width = Math.Max(CInt(a.Columns.L(c).Width), 5) : col.Visible = a.Columns.L(c).Visible
            Next
            Dim n = If(a.ColumnCount = 0, 0, a.RowCount)
            If MyBase.RowCount <> n Then MyBase.RowCount = n
            For r = 0 To Math.Min(a.Rows.L.Count, n) - 1 : MyBase.Rows(r).Height = Math.Max(CInt(a.Rows.L(r).Height), 3) : Next
            Invalidate()
        End Sub
        Private Shared Function ColName(c As Integer) As String
            Dim s = ""
            c += 1
            Do While c > 0 : c -= 1 : s = ChrW(65 + c Mod 26) & s : c \= 26 : Loop
            Return s
        End Function

        Protected Overrides Sub OnCellValueNeeded(e As DataGridViewCellValueEventArgs)
            e.Value = ActiveSheet.GetText(e.RowIndex, e.ColumnIndex)
            MyBase.OnCellValueNeeded(e)
        End Sub
        Protected Overrides Sub OnCellValuePushed(e As DataGridViewCellValueEventArgs)
            MyBase.OnCellValuePushed(e)
            Dim v = If(e.Value Is Nothing, "", e.Value.ToString())
            If v.StartsWith("=") Then ActiveSheet.Cells(e.RowIndex, e.ColumnIndex).Formula = v.Substring(1) Else ActiveSheet.Cells(e.RowIndex, e.ColumnIndex).Text = v
            Invalidate()
        End Sub
        Protected Overrides Sub OnCellBeginEdit(e As DataGridViewCellCancelEventArgs)
            Dim d = ActiveSheet.Data(e.RowIndex, e.ColumnIndex, False)
            If d IsNot Nothing AndAlso d.Locked.GetValueOrDefault() Then e.Cancel = True
            MyBase.OnCellBeginEdit(e)
        End Sub
        Protected Overrides Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
            MyBase.OnCellFormatting(e)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim a = ActiveSheet, cs = e.CellStyle
            ' Only the back colour of the sheet's DefaultStyle is applied here, and its fore
            ' colour, font, alignment and Locked flag have no effect; in the real control, the
            ' sheet's default style supplies those settings to each cell.
            If a.DefaultStyle.BackColor <> Color.Empty Then cs.BackColor = a.DefaultStyle.BackColor
            Dim al = CellHorizontalAlignment.General
            If e.ColumnIndex < a.Columns.L.Count Then
                Dim col = a.Columns.L(e.ColumnIndex)
                If col.BackColor <> Color.Empty Then cs.BackColor = col.BackColor
                al = col.HorizontalAlignment
            End If
            Dim d = a.Data(e.RowIndex, e.ColumnIndex, False)
            If d IsNot Nothing Then
                If d.BackColor <> Color.Empty Then cs.BackColor = d.BackColor
                If d.ForeColor <> Color.Empty Then cs.ForeColor = d.ForeColor
                If d.Font IsNot Nothing Then cs.Font = d.Font
                If d.HAlign.HasValue Then al = d.HAlign.Value
            End If
            If al = CellHorizontalAlignment.General Then al = If(TypeOf a.GetValue(e.RowIndex, e.ColumnIndex) Is String, CellHorizontalAlignment.Left, CellHorizontalAlignment.Right)
            cs.Alignment = If(al = CellHorizontalAlignment.Center, DataGridViewContentAlignment.MiddleCenter, If(al = CellHorizontalAlignment.Right, DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.MiddleLeft))
        End Sub
        Protected Overrides Sub OnRowPostPaint(e As DataGridViewRowPostPaintEventArgs)
            MyBase.OnRowPostPaint(e)
            TextRenderer.DrawText(e.Graphics, (e.RowIndex + 1).ToString(), Font, New Rectangle(e.RowBounds.Left, e.RowBounds.Top, RowHeadersWidth, e.RowBounds.Height), ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
        Protected Overrides Sub OnDataError(displayErrorDialogIfNoHandler As Boolean, e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
        End Sub

        ' Reads the first sheet of an Excel file into the active sheet (values; formulas too unless DataOnly).
        Public Function OpenExcel(fileName As String, flags As FarPoint.Excel.ExcelOpenFlags) As Boolean
            Using fs As New FileStream(fileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Dim wb = WorkbookFactory.Create(fs)
                Dim ws = wb.GetSheetAt(0)
                Dim s = ActiveSheet
                _init = True
                s.Reset() : s.SheetName = ws.SheetName
                Dim mr = 0, mc = 0
                For Each row As IRow In ws
                    For Each cell In row.Cells
                        Dim d = s.Data(cell.RowIndex, cell.ColumnIndex, True)
                        Dim t = cell.CellType
                        If t = NPOI.SS.UserModel.CellType.Formula Then
                            If (flags And FarPoint.Excel.ExcelOpenFlags.DataOnly) = 0 Then d.Formula = cell.CellFormula
                            t = cell.CachedFormulaResultType
                        End If
                        Select Case t
                            Case NPOI.SS.UserModel.CellType.Numeric
                                d.Value = If(DateUtil.IsCellDateFormatted(cell), CObj(cell.DateCellValue), cell.NumericCellValue)
                            Case NPOI.SS.UserModel.CellType.String : d.Value = cell.StringCellValue
                            Case NPOI.SS.UserModel.CellType.Boolean : d.Value = cell.BooleanCellValue
                        End Select
                        mr = Math.Max(mr, cell.RowIndex + 1) : mc = Math.Max(mc, cell.ColumnIndex + 1)
                    Next
                Next
                s.RowCount = Math.Max(mr, 1) : s.ColumnCount = Math.Max(mc, 1)
                _init = False
                s.Changed()
            End Using
            Return True
        End Function
        Public Function OpenExcel(fileName As String) As Boolean
            Return OpenExcel(fileName, FarPoint.Excel.ExcelOpenFlags.NoFlagsSet)
        End Function

        ''' <summary>
        ''' The flags argument is ignored in this stub, so custom headers, filtered or as-viewed
        ''' saving never take effect; the real control applies the options these flags name.
        ''' </summary>
        Public Function SaveExcel(fileName As String, flags As FarPoint.Excel.ExcelSaveFlags) As Boolean
            Dim wb As IWorkbook = If(fileName.EndsWith(".xlsx", StringComparison.OrdinalIgnoreCase), CType(New NPOI.XSSF.UserModel.XSSFWorkbook(), IWorkbook), New NPOI.HSSF.UserModel.HSSFWorkbook())
            For Each s As SheetView In Sheets.L : s.ToWorkbook(wb, True) : Next
            Dim ev = wb.GetCreationHelper().CreateFormulaEvaluator()
            For i = 0 To wb.NumberOfSheets - 1
                wb.GetSheetAt(i).ForceFormulaRecalculation = True
                For Each row As IRow In wb.GetSheetAt(i)
                    For Each cell In row.Cells
                        If cell.CellType = NPOI.SS.UserModel.CellType.Formula Then
                            Try
                                ev.EvaluateFormulaCell(cell)
                            Catch
                            End Try
                        End If
                    Next
                Next
            Next
            Using fs As New FileStream(fileName, FileMode.Create, FileAccess.Write)
                wb.Write(fs)
            End Using
            Return True
        End Function
        Public Function SaveExcel(fileName As String) As Boolean
            Return SaveExcel(fileName, FarPoint.Excel.ExcelSaveFlags.NoFlagsSet)
        End Function

        Public Sub PrintSheet(sheetIndex As Integer)
            Dim s = Sheets(Math.Max(sheetIndex, 0))
            Dim pi = If(s.PrintInfo, New PrintInfo)
            ' Only PrintType.CellRange narrows the printout: CurrentPage and PageRange print
            ' everything. Footer, Margin, ShowPrintDialog and UseSmartPrint are never read, unlike
            ' the real control, which prints footers, applies margins and can show a print dialog.
            Dim pd As New PrintDocument With {.DocumentName = If(pi.JobName, s.SheetName)}
            pd.DefaultPageSettings.Landscape = pi.Orientation = PrintOrientation.Landscape
            Dim r0 = If(pi.PrintType = PrintType.CellRange, pi.RowStart, 0)
            Dim rEnd = If(pi.PrintType = PrintType.CellRange AndAlso pi.RowEnd >= 0, pi.RowEnd, s.RowCount - 1)
            Dim c0 = If(pi.PrintType = PrintType.CellRange, pi.ColStart, 0)
            Dim cEnd = If(pi.PrintType = PrintType.CellRange AndAlso pi.ColEnd >= 0, pi.ColEnd, s.ColumnCount - 1)
            Dim r = r0
            AddHandler pd.PrintPage,
                Sub(o, e)
                    Dim m = e.MarginBounds, y As Single = m.Top
                    If Not String.IsNullOrEmpty(pi.Header) Then e.Graphics.DrawString(pi.Header, Font, Brushes.Black, m.Left, y) : y += 2 * Font.GetHeight(e.Graphics)
                    Dim total As Single = 0
                    For c = c0 To cEnd : total += s.Columns(c).Width : Next
                    Dim k = If(total > m.Width, m.Width / total, 1.0F), lh = Font.GetHeight(e.Graphics) + 2
                    Do While r <= rEnd AndAlso y + lh < m.Bottom
                        Dim x As Single = m.Left
                        For c = c0 To cEnd
                            e.Graphics.DrawString(s.GetText(r, c), Font, Brushes.Black, New RectangleF(x, y, s.Columns(c).Width * k, lh))
                            x += s.Columns(c).Width * k
                        Next
                        y += lh : r += 1
                    Loop
                    e.HasMorePages = r <= rEnd
                    If Not e.HasMorePages Then r = r0
                End Sub
            Try
                If pi.Preview Then
                    Using dlg As New PrintPreviewDialog With {.Document = pd} : dlg.ShowDialog() : End Using
                Else
                    pd.Print()
                End If
            Catch ex As Exception
            End Try
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _init = False : Reshow(Nothing)
        End Sub
    End Class
End Namespace
