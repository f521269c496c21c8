' Stand-in for the C1FlexGrid grid control (C1.Win.C1FlexGrid): a DataGridView in virtual mode over its own
' rows, columns and cell values; fixed row 0 is the column header, fixed columns are frozen and grey.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace C1.Win.C1FlexGrid
    Public Enum FocusRectEnum : None : Light : Heavy : Solid : Raised : Inset : End Enum
    Public Enum HighLightEnum : Never : Always : WithFocus : End Enum
    Public Enum SelectionModeEnum : [Default] : Cell : CellRange : Row : RowRange : Column : ColumnRange : ListBox : End Enum
    Public Enum VisualStyle : Custom : Office2007Blue : Office2007Silver : Office2007Black : Office2010Blue : Office2010Silver : Office2010Black : Office2003 : End Enum
    Public Enum AllowSortingEnum : None : SingleColumn : MultiColumn : End Enum
    Public Enum AllowDraggingEnum : None : Columns : Rows : Both : End Enum
    Public Enum KeyActionEnum : None : MoveDown : MoveAcross : End Enum
    Public Enum DropModeEnum : None : Manual : End Enum
    Public Enum TextAlignEnum : LeftTop : LeftCenter : LeftBottom : CenterTop : CenterCenter : CenterBottom : RightTop : RightCenter : RightBottom : GeneralTop : GeneralCenter : GeneralBottom : End Enum
    Public Enum ImageAlignEnum : LeftTop : LeftCenter : LeftBottom : CenterTop : CenterCenter : CenterBottom : RightTop : RightCenter : RightBottom : End Enum
    Public Enum AutoSearchEnum : None : FromTop : FromCursor : End Enum
    <Flags> Public Enum PrintGridFlags : None = 0 : ActualSize = 0 : FitToPageWidth = 1 : FitToPage = 2 : ShowPageSetupDialog = 4 : ShowPreviewDialog = 8 : ShowPrintDialog = 16 : ShowHighlight = 64 : End Enum
    Public Enum BorderStyleEnum : None : Flat : [Double] : Raised : Inset : Groove : Fillet : Dotted : End Enum
    Public Enum SubtotalPositionEnum : AboveData : BelowData : End Enum
    <Flags> Public Enum TreeStyleFlags : None = 0 : Lines = 1 : Symbols = 2 : ButtonBar = 4 : Leaf = 8 : Simple = 3 : Complete = 7 : End Enum
    Public Enum DrawModeEnum : Normal : OwnerDraw : End Enum
    <Flags> Public Enum SortFlags : None = 0 : Ascending = 1 : Descending = 2 : IgnoreCase = 4 : UseColSort = 8 : End Enum
    <Flags> Public Enum FileFlags : None = 0 : IncludeFixedCells = 1 : VisibleOnly = 2 : SelectedRowsOnly = 4 : AsDisplayed = 8 : End Enum
    Public Enum CellStyleEnum : Normal : Alternate : Fixed : Highlight : Focus : Editor : Search : Frozen : NewRow : EmptyArea : SelectedColumnHeader : SelectedRowHeader : GrandTotal : Subtotal0 : Subtotal1 : Subtotal2 : Subtotal3 : Subtotal4 : Subtotal5 : End Enum

    Public Class CellBorder
        Public Property Style As BorderStyleEnum
        Public Property Color As Color
        Public Property Width As Integer = 1
    End Class

    Public Class CellStyle
        Public Property Name As String
        Public Property BackColor As Color = Color.Empty
        Public Property ForeColor As Color = Color.Empty
        Public Property Font As Font
        Public Property TextAlign As TextAlignEnum = TextAlignEnum.GeneralCenter
        Public Property WordWrap As Boolean
        Public Property Format As String
        Public Property DataType As Type
        Public ReadOnly Property Border As New CellBorder
        Public Sub New(Optional name As String = "")
            Me.Name = name
        End Sub
    End Class

    Public Class CellStyleCollection
        Private ReadOnly _s As New Dictionary(Of String, CellStyle)(StringComparer.OrdinalIgnoreCase)
        Default Public ReadOnly Property Item(name As String) As CellStyle
            Get
                Dim s As CellStyle = Nothing
                If Not _s.TryGetValue(name, s) Then s = Add(name)
                Return s
            End Get
        End Property
        Default Public ReadOnly Property Item(e As CellStyleEnum) As CellStyle
            Get
                Return Item(e.ToString())
            End Get
        End Property
        Public Function Add(name As String) As CellStyle
            Dim s As New CellStyle(name) : _s(name) = s : Return s
        End Function
        Public Function Add(name As String, basedOn As CellStyle) As CellStyle
            Dim s = Add(name)
            s.BackColor = basedOn.BackColor : s.ForeColor = basedOn.ForeColor : s.Font = basedOn.Font : s.TextAlign = basedOn.TextAlign : s.Format = basedOn.Format
            Return s
        End Function
        Public ReadOnly Property Normal As CellStyle
            Get
                Return Item("Normal")
            End Get
        End Property
        Public ReadOnly Property Focus As CellStyle
            Get
                Return Item("Focus")
            End Get
        End Property
        Public ReadOnly Property Highlight As CellStyle
            Get
                Return Item("Highlight")
            End Get
        End Property
        Public ReadOnly Property Fixed As CellStyle
            Get
                Return Item("Fixed")
            End Get
        End Property
    End Class

    Public MustInherit Class RowCol
        Friend Grid As C1FlexGrid
        Friend _index As Integer
        Public Property UserData As Object
        Friend _style As CellStyle
        Public Property Style As CellStyle
            Get
                If _style Is Nothing Then _style = New CellStyle()
                Return _style
            End Get
            Set(value As CellStyle)
                _style = value
                If Grid IsNot Nothing Then Grid.Invalidate()
            End Set
        End Property
        Private _allowEditing As Boolean = True
        Public Property AllowEditing As Boolean
            Get
                Return _allowEditing
            End Get
            Set(value As Boolean)
                _allowEditing = value
                If Grid IsNot Nothing Then Grid.SyncCols()
            End Set
        End Property
        Public ReadOnly Property Index As Integer
            Get
                Return _index
            End Get
        End Property
        ''' <summary>
        ''' Here StyleDisplay and StyleNew both return the row's or column's own Style, which is
        ''' created empty on first use. In the library, StyleDisplay gives the effective style
        ''' merged with the grid's styles.
        ''' </summary>
        Public ReadOnly Property StyleDisplay As CellStyle
            Get
                Return Style
            End Get
        End Property
        Public ReadOnly Property StyleNew As CellStyle
            Get
                Return StyleDisplay
            End Get
        End Property
    End Class

    Public Class RowNode
        Friend R As Row
        Public Property Level As Integer
        Public Property Collapsed As Boolean
            Get
                Return R._collapsed
            End Get
            Set(value As Boolean)
                R._collapsed = value
                Dim rows = R.Grid.Rows
                Dim i = R._index + 1
                Do While i < rows.Count
                    Dim x = rows(i)
                    If x.IsNode AndAlso x.Node.Level <= Level Then Exit Do
                    x.Visible = Not value
                    i += 1
                Loop
            End Set
        End Property
    End Class

    Public Class Row
        Inherits RowCol
        Friend Values As New List(Of Object)
        Friend Cells As Dictionary(Of Integer, Object)
        Friend _collapsed As Boolean
        Private _visible As Boolean = True
        Private _node As RowNode
        Public Property Height As Integer = -1
        Public Property IsNode As Boolean
        Public ReadOnly Property Node As RowNode
            Get
                If _node Is Nothing Then _node = New RowNode With {.R = Me}
                Return _node
            End Get
        End Property
        Public Property HeightDisplay As Integer
            Get
                Return If(Height < 0, Grid.Rows.DefaultSize, Height)
            End Get
            Set(value As Integer)
                Height = value : Grid._custom += 1 : Grid.ApplyRow(Me)
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If Not value Then Grid._custom += 1
                _visible = value : Grid.ApplyRow(Me)
            End Set
        End Property
        Default Public Property Item(col As Integer) As Object
            Get
                Return If(col < Values.Count, Values(col), Nothing)
            End Get
            Set(value As Object)
                Do While Values.Count <= col : Values.Add(Nothing) : Loop
                Values(col) = value
            End Set
        End Property
        Public Property Caption As String
            Get
                Return CStr(Item(0))
            End Get
            Set(value As String)
                Item(0) = value
            End Set
        End Property
    End Class

    Public Class Column
        Inherits RowCol
        Public Property Name As String
        Public Property Format As String
        Public Property TextAlign As TextAlignEnum = TextAlignEnum.GeneralCenter
        Public Property TextAlignFixed As TextAlignEnum = TextAlignEnum.GeneralCenter
        Public Property ImageAlign As ImageAlignEnum
        Public Property Sort As SortFlags
        Public Property DataType As Type
        Public Property ComboList As String
        Public Property Editor As Control
        Friend _width As Integer = -1
        Friend _visible As Boolean = True
        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value : Grid.SyncCols()
            End Set
        End Property
        Public ReadOnly Property WidthDisplay As Integer
            Get
                Return If(_width < 0, 75, _width)
            End Get
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Grid.SyncCols()
            End Set
        End Property
        Public Property Caption As String
            Get
                If Grid.Rows.Fixed = 0 Then Return Name
                Return CStr(Grid.GetData(0, _index))
            End Get
            Set(value As String)
                If Grid.Rows.Fixed > 0 Then Grid.SetData(0, _index, value) Else Name = value
            End Set
        End Property
    End Class

    Public Class RowCollection
        Implements IEnumerable
        Friend Grid As C1FlexGrid
        Friend L As New List(Of Row)
        Private _fixed As Integer = 1
        Public Property Frozen As Integer
        Public Property MinSize As Integer
        Public Property MaxSize As Integer
        Private _def As Integer = 20
        Public Property DefaultSize As Integer
            Get
                Return _def
            End Get
            Set(value As Integer)
                _def = value : Grid._custom += 1 : Grid.SyncRows(True)
            End Set
        End Property
        Public Property Fixed As Integer
            Get
                Return _fixed
            End Get
            Set(value As Integer)
                _fixed = value
                If Count < value Then Count = value
                Grid.Sync()
            End Set
        End Property
        Public Property Count As Integer
            Get
                Return L.Count
            End Get
            Set(value As Integer)
                If value < 0 Then value = 0
                If value < L.Count Then L.RemoveRange(value, L.Count - value)
                Do While L.Count < value : L.Add(NewRow(L.Count)) : Loop
                Grid.SyncRows(False)
            End Set
        End Property
        Friend Function NewRow(i As Integer) As Row
            Return New Row With {.Grid = Grid, ._index = i}
        End Function
        Default Public ReadOnly Property Item(i As Integer) As Row
            Get
                Return L(i)
            End Get
        End Property
        Public Function Add() As Row
            Dim r = NewRow(L.Count) : L.Add(r) : Grid.SyncRows(False) : Return r
        End Function
        Public Function Insert(i As Integer) As Row
            Dim r = NewRow(i) : L.Insert(i, r) : Renumber() : Grid.SyncRows(True) : Return r
        End Function
        Public Sub Remove(i As Integer)
            L.RemoveAt(i) : Renumber() : Grid.SyncRows(True)
        End Sub
        Friend Sub Renumber()
            For i = 0 To L.Count - 1 : L(i)._index = i : Next
        End Sub
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return L.GetEnumerator()
        End Function
    End Class

    Public Class ColumnCollection
        Implements IEnumerable
        Friend Grid As C1FlexGrid
        Friend L As New List(Of Column)
        Private _fixed As Integer = 1
        Public Property Frozen As Integer
        Public Property DefaultSize As Integer = 75
        Public Property Fixed As Integer
            Get
                Return _fixed
            End Get
            Set(value As Integer)
                _fixed = value
                If Count < value Then Count = value
                Grid.Sync()
            End Set
        End Property
        Public Property Count As Integer
            Get
                Return L.Count
            End Get
            Set(value As Integer)
                If value < 0 Then value = 0
                If value < L.Count Then L.RemoveRange(value, L.Count - value)
                Do While L.Count < value : L.Add(New Column With {.Grid = Grid, ._index = L.Count}) : Loop
                Grid.SyncCols()
            End Set
        End Property
        Default Public ReadOnly Property Item(i As Integer) As Column
            Get
                Return L(i)
            End Get
        End Property
        Default Public ReadOnly Property Item(name As String) As Column
            Get
                For Each c In L
                    If String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property
        Public Function Add() As Column
            Count += 1 : Return L(L.Count - 1)
        End Function
        Public Function Add(n As Integer) As Column
            Count += n : Return L(L.Count - 1)
        End Function
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return L.GetEnumerator()
        End Function
    End Class

    ''' <summary>
    ''' Tree settings are only held in this stub and no tree lines, symbols or node images are
    ''' drawn, unlike the library. A node row in the tree column is shown by indenting its text
    ''' three spaces per level with a "+ " or "- " prefix (see OnCellValueNeeded), and Indent,
    ''' Style, LineColor and the images change nothing.
    ''' </summary>
    Public Class GridTree
        Friend Grid As C1FlexGrid
        Public Property Column As Integer = -1
        Public Property Style As TreeStyleFlags
        Public Property LineColor As Color
        Public Property NodeImageCollapsed As Image
        Public Property NodeImageExpanded As Image
        Public Property Indent As Integer = 16
    End Class

    Public Class GridPrinter
        Public Property HeaderFont As Font
        Public Property FooterFont As Font
        Public ReadOnly Property PrintDocument As New PrintDocument
    End Class

    ''' <summary>
    ''' This stub's range covers rows only: it has TopRow and BottomRow but, unlike the library's
    ''' CellRange, no LeftCol or RightCol, and c1 and c2 are only stored.
    ''' </summary>
    Public Structure CellRange
        Public r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer
        Public Property TopRow As Integer
            Get
                Return Math.Min(r1, r2)
            End Get
            Set(value As Integer)
                r1 = value
            End Set
        End Property
        Public Property BottomRow As Integer
            Get
                Return Math.Max(r1, r2)
            End Get
            Set(value As Integer)
                r2 = value
            End Set
        End Property
    End Structure

    Public Class RowColEventArgs
        Inherits EventArgs
        Public Property Row As Integer
        Public Property Col As Integer
        Public Property Cancel As Boolean
        Public Sub New(row As Integer, col As Integer)
            Me.Row = row : Me.Col = col
        End Sub
    End Class

    Public Class RangeEventArgs
        Inherits EventArgs
        Public ReadOnly Property OldRange As CellRange
        Public ReadOnly Property NewRange As CellRange
        Public Property Cancel As Boolean
        Public Sub New(o As CellRange, n As CellRange)
            OldRange = o : NewRange = n
        End Sub
    End Class

    Public Class OwnerDrawCellEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Col As Integer
        Public Property Text As String
        Public Property Style As CellStyle
        Public Property Image As Image
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Bounds As Rectangle
        Public Property Handled As Boolean
        Public Sub New(row As Integer, col As Integer, text As String, g As Graphics, b As Rectangle)
            Me.Row = row : Me.Col = col : Me.Text = text : Graphics = g : Bounds = b
        End Sub
    End Class

    Public Delegate Sub RowColEventHandler(sender As Object, e As RowColEventArgs)
    Public Delegate Sub RangeEventHandler(sender As Object, e As RangeEventArgs)
    Public Delegate Sub OwnerDrawCellEventHandler(sender As Object, e As OwnerDrawCellEventArgs)

    Public Class C1FlexGrid
        Inherits DataGridView

        Public Event AfterEdit As RowColEventHandler
        Public Event LeaveEdit As RowColEventHandler
        Public Event CellChanged As RowColEventHandler
        Public Event AfterRowColChange As RangeEventHandler
        Public Event RowColChange As EventHandler
        Public Event SelChange As EventHandler
        Public Event OwnerDrawCell As OwnerDrawCellEventHandler

        Private ReadOnly _rows As New RowCollection
        Private ReadOnly _cols As New ColumnCollection
        Private _redraw As Boolean = True
        Private _syncing As Boolean
        Private _lastRange As CellRange
        Private _sel As SelectionModeEnum
        Private _allowEdit As Boolean = True
        Private _mouseRow As Integer = -1, _mouseCol As Integer = -1

        Public ReadOnly Property Styles As New CellStyleCollection
        Public ReadOnly Property Tree As New GridTree
        Public ReadOnly Property PrintParameters As New GridPrinter
        ''' <summary>
        ''' In this stub FocusRect, ShowCursor, AllowDragging, DropMode, VisualStyle, KeyActionTab,
        ''' StyleInfo, AutoResize, SubtotalPosition and ShowErrors only hold their values; unlike
        ''' the library, setting them changes nothing on screen. MultiColumn sorting behaves like
        ''' SingleColumn.
        ''' </summary>
        Public Property FocusRect As FocusRectEnum
        Public Property HighLight As HighLightEnum = HighLightEnum.Always
        Public Property ShowCursor As Boolean
        Public Property AllowSorting As AllowSortingEnum = AllowSortingEnum.SingleColumn
        Public Property AllowDragging As AllowDraggingEnum
        Public Property DropMode As DropModeEnum
        Public Property ExtendLastCol As Boolean
        Public Property AutoSearch As AutoSearchEnum
        Public Property VisualStyle As VisualStyle
        Public Property KeyActionEnter As KeyActionEnum
        Public Property KeyActionTab As KeyActionEnum
        Public Property StyleInfo As String
        Public Property AutoResize As Boolean
        Public Property SubtotalPosition As SubtotalPositionEnum
        Public Property DrawMode As DrawModeEnum
        Public Property ShowErrors As Boolean
        Private _border As Util.BaseControls.BorderStyleEnum = Util.BaseControls.BorderStyleEnum.Fixed3D
        ''' <summary>
        ''' Light3D and XpThemes have no DataGridView border of their own and are drawn as Fixed3D
        ''' in this stub.
        ''' </summary>
        Public Shadows Property BorderStyle As Util.BaseControls.BorderStyleEnum
            Get
                Return _border
            End Get
            Set(value As Util.BaseControls.BorderStyleEnum)
                _border = value
                MyBase.BorderStyle = If(value = Util.BaseControls.BorderStyleEnum.None, System.Windows.Forms.BorderStyle.None, If(value = Util.BaseControls.BorderStyleEnum.FixedSingle, System.Windows.Forms.BorderStyle.FixedSingle, System.Windows.Forms.BorderStyle.Fixed3D))
            End Set
        End Property

        Public Sub New()
            _rows.Grid = Me : _cols.Grid = Me : Tree.Grid = Me
            VirtualMode = True
            AllowUserToAddRows = False : AllowUserToDeleteRows = False : AllowUserToResizeRows = False
            RowHeadersVisible = False
            BackgroundColor = SystemColors.Window
            ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            Styles.Add("Normal") : Styles.Add("Fixed").BackColor = SystemColors.Control
            Styles.Add("Focus") : Styles.Add("Highlight")
            _rows.Count = 50 : _cols.Count = 10
        End Sub

        ' ---- shape and display ----
        Public Shadows ReadOnly Property Rows As RowCollection
            Get
                Return _rows
            End Get
        End Property
        Public ReadOnly Property Cols As ColumnCollection
            Get
                Return _cols
            End Get
        End Property
        Private ReadOnly Property Hdr As Integer
            Get
                Return If(_rows.Fixed > 0, 1, 0)
            End Get
        End Property
        Public Property Redraw As Boolean
            Get
                Return _redraw
            End Get
            Set(value As Boolean)
                _redraw = value
                If value Then Sync() : Invalidate()
            End Set
        End Property

        ' Columns and rows of the model are laid onto the DataGridView (skipped while Redraw is False).
        Friend Sub Sync()
            SyncCols() : SyncRows(True)
        End Sub
        Friend Sub SyncCols()
            If Not _redraw OrElse _syncing Then Return
            _syncing = True
            Try
                Dim bc = MyBase.Columns
                For c = 0 To _cols.Count - 1
                    Dim col = _cols(c)
                    Dim isBool = col.DataType Is GetType(Boolean) OrElse (col._style IsNot Nothing AndAlso col._style.DataType Is GetType(Boolean))
                    Dim mk = c >= bc.Count
                    If Not mk AndAlso (TypeOf bc(c) Is DataGridViewCheckBoxColumn) <> isBool Then bc.RemoveAt(c) : mk = True
                    If mk Then
                        Dim nc As DataGridViewColumn = If(isBool, CType(New DataGridViewCheckBoxColumn, DataGridViewColumn), New DataGridViewTextBoxColumn)
                        nc.SortMode = DataGridViewColumnSortMode.Programmatic
                        bc.Insert(c, nc)
                    End If
                    Dim d = bc(c)
                    Dim ht = If(Hdr = 1, CStr(GetData(0, c)), "")
                    If d.HeaderText <> ht Then d.HeaderText = ht
                    Dim w = Math.Max(If(col._width < 0, _cols.DefaultSize, col._width), 2)
                    Dim am = If(ExtendLastCol AndAlso c = _cols.Count - 1, DataGridViewAutoSizeColumnMode.Fill, DataGridViewAutoSizeColumnMode.NotSet)
                    If d.AutoSizeMode <> am Then d.AutoSizeMode = am
                    If am <> DataGridViewAutoSizeColumnMode.Fill AndAlso d.Width <> w Then d.Width = w
                    Dim vis = col._visible AndAlso col._width <> 0
                    If d.Visible <> vis Then d.Visible = vis
                    Dim ro = c < _cols.Fixed OrElse Not col.AllowEditing
                    If d.ReadOnly <> ro Then d.ReadOnly = ro
                    Dim fz = c < _cols.Fixed + _cols.Frozen
                    If d.Frozen <> fz Then d.Frozen = fz
                Next
                Do While bc.Count > _cols.Count : bc.RemoveAt(bc.Count - 1) : Loop
                Dim chv = Hdr = 1 AndAlso _cols.Count > 0
                If ColumnHeadersVisible <> chv Then ColumnHeadersVisible = chv
            Finally
                _syncing = False
            End Try
            If MyBase.RowCount <> If(_cols.Count = 0, 0, Math.Max(_rows.Count - Hdr, 0)) Then SyncRows(True)
            Invalidate()
        End Sub
        ' rowsMoved: rows were inserted, removed or sorted, so the per-row heights and visibility are laid again.
        Friend Sub SyncRows(rowsMoved As Boolean)
            If Not _redraw OrElse _syncing Then Return
            If MyBase.ColumnCount <> _cols.Count Then SyncCols() : Return
            _syncing = True
            Try
                If RowTemplate.Height <> Math.Max(_rows.DefaultSize, 2) Then RowTemplate.Height = Math.Max(_rows.DefaultSize, 2)
                Dim n = If(_cols.Count = 0, 0, Math.Max(_rows.Count - Hdr, 0))
                If MyBase.RowCount <> n Then
                    If n = 0 Then MyBase.Rows.Clear() Else MyBase.RowCount = n
                End If
                If rowsMoved AndAlso _custom > 0 Then
                    For i = 0 To n - 1 : ApplyRow(_rows(i + Hdr)) : Next
                End If
            Finally
                _syncing = False
            End Try
            Invalidate()
        End Sub
        Friend _custom As Integer

        Friend Sub ApplyRow(r As Row)
            If Not _redraw Then Return
            Dim d = r._index - Hdr
            Dim h = If(r.Height < 0, _rows.DefaultSize, r.Height)
            If d < 0 AndAlso r._index = 0 AndAlso r.Height >= 0 AndAlso ColumnHeadersHeight <> Math.Max(h, 4) Then ColumnHeadersHeight = Math.Max(h, 4)
            If d < 0 OrElse d >= MyBase.RowCount Then Return
            Dim br = MyBase.Rows(d)
            Dim vis = r.Visible AndAlso h > 0
            If br.Visible <> vis Then
                If Not vis AndAlso CurrentCell IsNot Nothing AndAlso CurrentCell.RowIndex = d Then CurrentCell = Nothing
                br.Visible = vis
            End If
            If vis AndAlso br.Height <> Math.Max(h, 2) Then br.Height = Math.Max(h, 2)
        End Sub

        Private Function IsFixed(r As Integer, c As Integer) As Boolean
            Return r < _rows.Fixed OrElse c < _cols.Fixed
        End Function

        ' ---- data ----
        Public Function GetData(r As Integer, c As Integer) As Object
            If r < 0 OrElse r >= _rows.Count OrElse c < 0 Then Return Nothing
            Return _rows(r)(c)
        End Function
        Public Function GetData(r As Integer, colName As String) As Object
            Return GetData(r, ColIndex(colName))
        End Function
        Public Function SetData(r As Integer, c As Integer, value As Object) As Boolean
            Return SetData(r, c, value, True)
        End Function
        ''' <summary>
        ''' The coerce argument is ignored here: the value is stored as given and True is always
        ''' returned. The library converts the value to the column's DataType when coerce is True
        ''' and returns False when that fails.
        ''' </summary>
        Public Function SetData(r As Integer, c As Integer, value As Object, coerce As Boolean) As Boolean
            If r < 0 OrElse r >= _rows.Count OrElse c < 0 OrElse c >= _cols.Count Then Throw New IndexOutOfRangeException("Invalid row or column index.")
            _rows(r)(c) = value
            If r = 0 AndAlso Hdr = 1 AndAlso c < MyBase.Columns.Count Then MyBase.Columns(c).HeaderText = CStr(value)
            If _redraw Then InvalidateCellAt(r, c)
            RaiseEvent CellChanged(Me, New RowColEventArgs(r, c))
            Return True
        End Function
        Public Function SetData(r As Integer, colName As String, value As Object) As Boolean
            Return SetData(r, ColIndex(colName), value)
        End Function
        Private Sub InvalidateCellAt(r As Integer, c As Integer)
            Dim d = r - Hdr
            If d >= 0 AndAlso d < MyBase.RowCount AndAlso c < MyBase.ColumnCount Then InvalidateCell(c, d)
        End Sub
        Public Function GetDataDisplay(r As Integer, c As Integer) As String
            Dim v = GetData(r, c)
            If v Is Nothing Then Return ""
            Dim f = If(c >= 0 AndAlso c < _cols.Count, _cols(c).Format, Nothing)
            If Not String.IsNullOrEmpty(f) AndAlso TypeOf v Is IFormattable Then Return DirectCast(v, IFormattable).ToString(f, Nothing)
            Return v.ToString()
        End Function
        Private Function ColIndex(name As String) As Integer
            Dim c = _cols(name)
            Return If(c Is Nothing, -1, c._index)
        End Function
        Default Public Shadows Property Item(r As Integer, c As Integer) As Object
            Get
                Return GetData(r, c)
            End Get
            Set(value As Object)
                SetData(r, c, value)
            End Set
        End Property
        Default Public Shadows Property Item(r As Integer, colName As String) As Object
            Get
                Return GetData(r, colName)
            End Get
            Set(value As Object)
                SetData(r, colName, value)
            End Set
        End Property
        Public Sub SetCellStyle(r As Integer, c As Integer, s As CellStyle)
            Dim row = _rows(r)
            If row.Cells Is Nothing Then row.Cells = New Dictionary(Of Integer, Object)
            row.Cells(c) = s
            InvalidateCellAt(r, c)
        End Sub
        Public Sub SetCellStyle(r As Integer, c As Integer, styleName As String)
            SetCellStyle(r, c, Styles(styleName))
        End Sub
        Public Function GetCellStyle(r As Integer, c As Integer) As CellStyle
            Dim row = _rows(r) : Dim o As Object = Nothing
            If row.Cells IsNot Nothing AndAlso row.Cells.TryGetValue(c, o) Then Return TryCast(o, CellStyle)
            Return Nothing
        End Function
        Private ReadOnly _userData As New Dictionary(Of Long, Object)
        Public Sub SetUserData(r As Integer, c As Integer, value As Object)
            _userData(CLng(r) << 20 Or c) = value
        End Sub
        Public Function GetUserData(r As Integer, c As Integer) As Object
            Dim v As Object = Nothing : _userData.TryGetValue(CLng(r) << 20 Or c, v) : Return v
        End Function

        Public Sub AddItem(item As String)
            AddItem(item, _rows.Count)
        End Sub
        Public Sub AddItem(item As String, index As Integer)
            Dim r = _rows.NewRow(index)
            Dim parts = If(item, "").Split(ControlChars.Tab)
            For c = 0 To Math.Min(parts.Length, Math.Max(_cols.Count, 1)) - 1 : r(c) = ToColType(parts(c), If(c < _cols.Count, _cols(c).DataType, Nothing)) : Next
            If index >= _rows.Count Then
                _rows.L.Add(r) : SyncRows(False)
            Else
                _rows.L.Insert(index, r) : _rows.Renumber() : SyncRows(True)
            End If
        End Sub
        ' A text laid in a typed column takes the column's type (an empty text in a tick column is no tick).
        Private Shared Function ToColType(s As String, t As Type) As Object
            If t Is GetType(Boolean) Then Return s <> "" AndAlso CBool(s)
            If t Is Nothing OrElse t Is GetType(String) Then Return s
            Return If(s = "", Nothing, Convert.ChangeType(s, t))
        End Function
        Public Sub RemoveItem()
            If _rows.Count > _rows.Fixed Then _rows.Remove(_rows.Count - 1)
        End Sub
        Public Sub RemoveItem(index As Integer)
            _rows.Remove(index)
        End Sub
        Public Sub Clear()
            For Each r As Row In _rows.L
                If r._index >= _rows.Fixed Then r.Values.Clear() : r.Cells = Nothing
            Next
            Invalidate()
        End Sub

        ''' <summary>
        ''' A data source is copied into the grid once in this stub, so later changes to the table
        ''' are not shown and edits are not written back, unlike the library's bound mode. A
        ''' DataView is copied through ToTable and a DataSet gives its first table.
        ''' </summary>
        Public Shadows Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Dim t As DataTable = TryCast(value, DataTable)
                If t Is Nothing AndAlso TypeOf value Is DataView Then t = DirectCast(value, DataView).ToTable()
                If t Is Nothing AndAlso TypeOf value Is DataSet AndAlso DirectCast(value, DataSet).Tables.Count > 0 Then t = DirectCast(value, DataSet).Tables(0)
                If t Is Nothing Then _rows.Count = _rows.Fixed : Return
                Dim fc = _cols.Fixed
                Dim old = Redraw : _redraw = False
                _cols.Count = fc + t.Columns.Count
                For c = 0 To t.Columns.Count - 1
                    _cols(fc + c).Name = t.Columns(c).ColumnName : _cols(fc + c).DataType = t.Columns(c).DataType
                Next
                _rows.Count = _rows.Fixed
                If _rows.Fixed > 0 Then
                    For c = 0 To t.Columns.Count - 1 : _rows(0)(fc + c) = t.Columns(c).ColumnName : Next
                End If
                For Each dr As DataRow In t.Rows
                    Dim r = _rows.NewRow(_rows.Count)
                    For c = 0 To t.Columns.Count - 1 : r(fc + c) = If(IsDBNull(dr(c)), Nothing, dr(c)) : Next
                    _rows.L.Add(r)
                Next
                Redraw = old
            End Set
        End Property
        Private _dataSource As Object

        ' ---- cursor and selection ----
        Public Property Row As Integer
            Get
                Return If(CurrentCell Is Nothing, -1, CurrentCell.RowIndex + Hdr)
            End Get
            Set(value As Integer)
                MoveTo(value, Math.Max(Col, _cols.Fixed))
            End Set
        End Property
        Public Property Col As Integer
            Get
                Return If(CurrentCell Is Nothing, -1, CurrentCell.ColumnIndex)
            End Get
            Set(value As Integer)
                MoveTo(Math.Max(Row, _rows.Fixed), value)
            End Set
        End Property
        Public Property RowSel As Integer
            Get
                Dim m = Row
                For Each r As DataGridViewRow In SelectedRows : m = Math.Max(m, r.Index + Hdr) : Next
                Return m
            End Get
            Set(value As Integer)
                Dim a = Math.Min(Row, value), b = Math.Max(Row, value)
                For i = Math.Max(a, Hdr) To Math.Min(b, _rows.Count - 1) : MyBase.Rows(i - Hdr).Selected = True : Next
            End Set
        End Property
        ''' <summary>
        ''' In this stub setting ColSel does nothing and reading it gives the cursor column, so a
        ''' selection never spans columns, unlike the library.
        ''' </summary>
        Public Property ColSel As Integer
            Get
                Return Col
            End Get
            Set(value As Integer)
            End Set
        End Property
        Public Shadows Sub [Select](r As Integer, c As Integer)
            MoveTo(r, c)
        End Sub
        Public Shadows Sub [Select]()
            Focus()
        End Sub
        Private Sub MoveTo(r As Integer, c As Integer)
            If r < Hdr OrElse r >= _rows.Count OrElse MyBase.ColumnCount = 0 Then
                If r < 0 Then CurrentCell = Nothing
                Return
            End If
            If c < 0 OrElse c >= MyBase.ColumnCount OrElse Not MyBase.Columns(c).Visible Then
                c = -1
                For i = 0 To MyBase.ColumnCount - 1
                    If MyBase.Columns(i).Visible Then c = i : Exit For
                Next
                If c < 0 Then Return
            End If
            If Not MyBase.Rows(r - Hdr).Visible Then Return
            CurrentCell = MyBase.Rows(r - Hdr).Cells(c)
        End Sub
        Public Property TopRow As Integer
            Get
                Return Math.Max(FirstDisplayedScrollingRowIndex, 0) + Hdr
            End Get
            Set(value As Integer)
                If value - Hdr >= 0 AndAlso value - Hdr < MyBase.RowCount AndAlso MyBase.Rows(value - Hdr).Visible Then FirstDisplayedScrollingRowIndex = value - Hdr
            End Set
        End Property
        Public ReadOnly Property BottomRow As Integer
            Get
                Return Math.Min(TopRow + Math.Max(DisplayedRowCount(False), 1) - 1, _rows.Count - 1)
            End Get
        End Property
        Public ReadOnly Property MouseRow As Integer
            Get
                Return _mouseRow
            End Get
        End Property
        Public ReadOnly Property MouseCol As Integer
            Get
                Return _mouseCol
            End Get
        End Property
        Public ReadOnly Property ScrollBarsVisible As ScrollBars
            Get
                Dim h = HorizontalScrollBar.Visible, v = VerticalScrollBar.Visible
                Return If(h AndAlso v, ScrollBars.Both, If(h, ScrollBars.Horizontal, If(v, ScrollBars.Vertical, ScrollBars.None)))
            End Get
        End Property
        Public Shadows Property SelectionMode As SelectionModeEnum
            Get
                Return _sel
            End Get
            Set(value As SelectionModeEnum)
                _sel = value
                MyBase.SelectionMode = If(value = SelectionModeEnum.Row OrElse value = SelectionModeEnum.RowRange OrElse value = SelectionModeEnum.ListBox, DataGridViewSelectionMode.FullRowSelect, DataGridViewSelectionMode.CellSelect)
                MultiSelect = value = SelectionModeEnum.ListBox OrElse value = SelectionModeEnum.RowRange OrElse value = SelectionModeEnum.CellRange
            End Set
        End Property
        Public Property AllowEditing As Boolean
            Get
                Return _allowEdit
            End Get
            Set(value As Boolean)
                _allowEdit = value : MyBase.ReadOnly = Not value
            End Set
        End Property
        Public Function GetCellRange(r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer) As CellRange
            Return New CellRange With {.r1 = r1, .c1 = c1, .r2 = r2, .c2 = c2}
        End Function
        Public ReadOnly Property Selection As CellRange
            Get
                Return GetCellRange(Row, Col, RowSel, ColSel)
            End Get
        End Property

        ' ---- sorting and sizing ----
        Public Shadows Sub Sort(flags As SortFlags, col As Integer)
            Sort(flags, col, col)
        End Sub
        Public Shadows Sub Sort(flags As SortFlags, col1 As Integer, col2 As Integer)
            Dim body = _rows.L.GetRange(_rows.Fixed, _rows.Count - _rows.Fixed)
            Dim cmp = Function(a As Row, b As Row) As Integer
                          For c = col1 To col2
                              Dim f = If((flags And SortFlags.UseColSort) <> 0, _cols(c).Sort, flags)
                              Dim r = CompareValues(a(c), b(c))
                              If (f And SortFlags.Descending) <> 0 Then r = -r
                              If r <> 0 Then Return r
                          Next
                          Return a._index.CompareTo(b._index)
                      End Function
            body.Sort(cmp)
            _rows.L.RemoveRange(_rows.Fixed, body.Count) : _rows.L.AddRange(body) : _rows.Renumber()
            SyncRows(True)
        End Sub
        Private Shared Function CompareValues(a As Object, b As Object) As Integer
            Dim sa = If(a Is Nothing, "", a.ToString().Trim()), sb = If(b Is Nothing, "", b.ToString().Trim())
            Dim da As Double, db As Double
            If Double.TryParse(sa, da) AndAlso Double.TryParse(sb, db) Then Return da.CompareTo(db)
            Dim ta As Date, tb As Date
            If TypeOf a Is Date OrElse TypeOf b Is Date Then
                If Date.TryParse(sa, ta) AndAlso Date.TryParse(sb, tb) Then Return ta.CompareTo(tb)
            End If
            Return String.Compare(sa, sb, StringComparison.CurrentCultureIgnoreCase)
        End Function
        Public Sub AutoSizeCols()
            Using g = CreateGraphics()
                For c = 0 To _cols.Count - 1
                    Dim w = 20
                    For r = 0 To _rows.Count - 1
                        w = Math.Max(w, CInt(g.MeasureString(GetDataDisplay(r, c), Font).Width) + 8)
                    Next
                    _cols(c)._width = w
                Next
            End Using
            Sync()
        End Sub

        ' ---- column layout given as text by the designer: "count,fixed,...,Columns:i{Width:n;Caption:"x";Visible:False;...}" ----
        Private _colInfo As String
        ''' <summary>
        ''' The getter returns the last text that was set, not the current layout as the library's
        ''' does. Only Width, Caption, Name, Visible, AllowEditing, Format, and the Boolean type and
        ''' TextAlign inside Style are read from the text; other keys are skipped.
        ''' </summary>
        Public Property ColumnInfo As String
            Get
                Return _colInfo
            End Get
            Set(value As String)
                _colInfo = value
                If String.IsNullOrEmpty(value) Then Return
                Dim head = value.Split(","c)
                Dim n As Integer
                If Integer.TryParse(head(0), n) Then _cols.Count = n
                If head.Length > 1 AndAlso Integer.TryParse(head(1), n) Then _cols.Fixed = n
                Dim p = value.IndexOf("Columns:", StringComparison.Ordinal)
                If p < 0 Then Return
                For Each part In value.Substring(p + 8).Split(ControlChars.Tab)
                    Dim b = part.IndexOf("{"c)
                    If b < 1 OrElse Not Integer.TryParse(part.Substring(0, b), n) OrElse n >= _cols.Count Then Continue For
                    Dim col = _cols(n)
                    For Each m As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(part.Substring(b), "(\w+):(""[^""]*""|[^;}]*);")
                        Dim v = m.Groups(2).Value.Trim(""""c)
                        Select Case m.Groups(1).Value
                            Case "Width" : Integer.TryParse(v, col._width)
                            Case "Caption" : If _rows.Count > 0 Then _rows(0)(n) = v
                            Case "Name" : col.Name = v
                            Case "Visible" : col._visible = Not v.Equals("False", StringComparison.OrdinalIgnoreCase)
                            Case "AllowEditing" : col.AllowEditing = Not v.Equals("False", StringComparison.OrdinalIgnoreCase)
                            Case "Format" : col.Format = v
                            Case "Style"
                                If v.Contains("System.Boolean") Then col.DataType = GetType(Boolean)
                                Dim ta = System.Text.RegularExpressions.Regex.Match(v, "TextAlign:(\w+)")
                                If ta.Success Then [Enum].TryParse(ta.Groups(1).Value, col.TextAlign)
                        End Select
                    Next
                Next
                Sync()
            End Set
        End Property

        ' ---- DataGridView plumbing ----
        Protected Overrides Sub OnCellValueNeeded(e As DataGridViewCellValueEventArgs)
            Dim r = e.RowIndex + Hdr
            If TypeOf MyBase.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then
                Dim v = GetData(r, e.ColumnIndex)
                e.Value = v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso v.ToString() <> "" AndAlso v.ToString() <> "0" AndAlso Not v.ToString().Equals("False", StringComparison.OrdinalIgnoreCase)
            Else
                Dim txt = GetDataDisplay(r, e.ColumnIndex)
                If Tree.Column = e.ColumnIndex AndAlso _rows(r).IsNode Then txt = New String(" "c, _rows(r).Node.Level * 3) & If(_rows(r)._collapsed, "+ ", "- ") & txt
                e.Value = txt
            End If
            MyBase.OnCellValueNeeded(e)
        End Sub

        Protected Overrides Sub OnCellValuePushed(e As DataGridViewCellValueEventArgs)
            MyBase.OnCellValuePushed(e)
            If TypeOf MyBase.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then Return
            SetData(e.RowIndex + Hdr, e.ColumnIndex, e.Value)
        End Sub

        ' Check boxes are toggled here (by click or space), the same way on every runtime.
        Private Sub Toggle(d As Integer, c As Integer)
            If d < 0 OrElse c < 0 OrElse Not TypeOf MyBase.Columns(c) Is DataGridViewCheckBoxColumn OrElse MyBase.ReadOnly OrElse MyBase.Columns(c).ReadOnly Then Return
            If IsCurrentCellInEditMode Then CancelEdit() : EndEdit()
            Dim r = d + Hdr, v = GetData(r, c)
            Dim isOn = v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso v.ToString() <> "" AndAlso v.ToString() <> "0" AndAlso Not v.ToString().Equals("False", StringComparison.OrdinalIgnoreCase)
            SetData(r, c, Not isOn)
            InvalidateCell(c, d)
            RaiseEvent AfterEdit(Me, New RowColEventArgs(r, c))
        End Sub
        Protected Overrides Sub OnCellContentClick(e As DataGridViewCellEventArgs)
            MyBase.OnCellContentClick(e)
            Toggle(e.RowIndex, e.ColumnIndex)
        End Sub
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Space AndAlso Not e.Handled AndAlso CurrentCell IsNot Nothing Then Toggle(CurrentCell.RowIndex, CurrentCell.ColumnIndex) : e.Handled = True
        End Sub

        ' A column with an Editor control edits through it: the control is laid on the grid over the cell and its text goes
        ' back on leave, with the events that end an edit.
        Protected Overrides Sub OnCellBeginEdit(e As DataGridViewCellCancelEventArgs)
            MyBase.OnCellBeginEdit(e)
            Dim ed = If(e.ColumnIndex < _cols.Count, _cols(e.ColumnIndex).Editor, Nothing)
            If ed Is Nothing OrElse e.Cancel Then Return
            e.Cancel = True
            Dim r = e.RowIndex + Hdr, c = e.ColumnIndex
            Dim b = GetCellDisplayRectangle(c, e.RowIndex, False)
            ed.Parent = Me
            ed.Bounds = New Rectangle(b.Location, New Size(Math.Max(b.Width, ed.Width), ed.Height))
            ed.Text = GetDataDisplay(r, c)
            ed.Visible = True : ed.BringToFront() : ed.Focus()
            Dim done As EventHandler = Nothing
            done = Sub(s2, e2)
                       RemoveHandler ed.Leave, done
                       ed.Visible = False
                       SetData(r, c, ed.Text)
                       RaiseEvent AfterEdit(Me, New RowColEventArgs(r, c))
                       RaiseEvent LeaveEdit(Me, New RowColEventArgs(r, c))
                   End Sub
            AddHandler ed.Leave, done
        End Sub

        Protected Overrides Sub OnCellEndEdit(e As DataGridViewCellEventArgs)
            MyBase.OnCellEndEdit(e)
            Dim a As New RowColEventArgs(e.RowIndex + Hdr, e.ColumnIndex)
            RaiseEvent AfterEdit(Me, a)
            RaiseEvent LeaveEdit(Me, a)
        End Sub

        Protected Overrides Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
            MyBase.OnCellFormatting(e)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim r = e.RowIndex + Hdr, c = e.ColumnIndex
            Dim cs = e.CellStyle
            ApplyStyle(cs, Styles.Normal)
            If IsFixed(r, c) Then ApplyStyle(cs, Styles.Fixed)
            Dim v = GetData(r, c)
            If v IsNot Nothing AndAlso Not TypeOf v Is String AndAlso Not TypeOf v Is Boolean AndAlso TypeOf v Is IConvertible AndAlso Not TypeOf v Is Date Then cs.Alignment = DataGridViewContentAlignment.MiddleRight
            If c < _cols.Count Then
                ApplyStyle(cs, _cols(c)._style)
                cs.Alignment = ToAlign(_cols(c).TextAlign, cs.Alignment)
            End If
            ApplyStyle(cs, _rows(r)._style)
            ApplyStyle(cs, GetCellStyle(r, c))
            If Styles.Highlight.BackColor <> Color.Empty Then cs.SelectionBackColor = Styles.Highlight.BackColor
            If Styles.Highlight.ForeColor <> Color.Empty Then cs.SelectionForeColor = Styles.Highlight.ForeColor
            If HighLight = HighLightEnum.Never OrElse (HighLight = HighLightEnum.WithFocus AndAlso Not ContainsFocus) OrElse IsFixed(r, c) Then
                cs.SelectionBackColor = cs.BackColor : cs.SelectionForeColor = cs.ForeColor
            End If
            If Styles.Focus.BackColor <> Color.Empty AndAlso CurrentCell IsNot Nothing AndAlso CurrentCell.RowIndex = e.RowIndex AndAlso CurrentCell.ColumnIndex = c Then
                cs.SelectionBackColor = Styles.Focus.BackColor : cs.SelectionForeColor = If(Styles.Focus.ForeColor <> Color.Empty, Styles.Focus.ForeColor, cs.ForeColor)
            End If
        End Sub
        Private Shared Sub ApplyStyle(cs As DataGridViewCellStyle, s As CellStyle)
            If s Is Nothing Then Return
            If s.BackColor <> Color.Empty Then cs.BackColor = s.BackColor
            If s.ForeColor <> Color.Empty Then cs.ForeColor = s.ForeColor
            If s.Font IsNot Nothing Then cs.Font = s.Font
            If s.TextAlign <> TextAlignEnum.GeneralCenter Then cs.Alignment = ToAlign(s.TextAlign, cs.Alignment)
            If s.WordWrap Then cs.WrapMode = DataGridViewTriState.True
        End Sub
        Private Shared Function ToAlign(t As TextAlignEnum, d As DataGridViewContentAlignment) As DataGridViewContentAlignment
            Select Case t
                Case TextAlignEnum.LeftCenter : Return DataGridViewContentAlignment.MiddleLeft
                Case TextAlignEnum.CenterCenter : Return DataGridViewContentAlignment.MiddleCenter
                Case TextAlignEnum.RightCenter : Return DataGridViewContentAlignment.MiddleRight
                Case TextAlignEnum.LeftTop : Return DataGridViewContentAlignment.TopLeft
                Case TextAlignEnum.RightTop : Return DataGridViewContentAlignment.TopRight
                Case TextAlignEnum.CenterTop : Return DataGridViewContentAlignment.TopCenter
                Case Else : Return d
            End Select
        End Function

        Protected Overrides Sub OnCellPainting(e As DataGridViewCellPaintingEventArgs)
            MyBase.OnCellPainting(e)
            If DrawMode <> DrawModeEnum.OwnerDraw OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim a As New OwnerDrawCellEventArgs(e.RowIndex + Hdr, e.ColumnIndex, CStr(e.FormattedValue), e.Graphics, e.CellBounds)
            RaiseEvent OwnerDrawCell(Me, a)
            If a.Handled Then
                e.Handled = True
            ElseIf a.Text <> CStr(e.FormattedValue) Then
                e.PaintBackground(e.CellBounds, True)
                TextRenderer.DrawText(e.Graphics, a.Text, e.CellStyle.Font, e.CellBounds, e.CellStyle.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
                e.Handled = True
            End If
        End Sub

        Protected Overrides Sub OnCurrentCellChanged(e As EventArgs)
            MyBase.OnCurrentCellChanged(e)
            Dim n = GetCellRange(Row, Col, Row, Col)
            RaiseEvent AfterRowColChange(Me, New RangeEventArgs(_lastRange, n))
            _lastRange = n
            RaiseEvent RowColChange(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e) : Invalidate()
        End Sub
        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e) : Invalidate()
        End Sub
        ' The grid's colours are those of its cells.
        Public Shadows Property BackColor As Color
            Get
                Return DefaultCellStyle.BackColor
            End Get
            Set(value As Color)
                If value = Color.Transparent Then value = SystemColors.Window
                DefaultCellStyle.BackColor = value : MyBase.BackColor = value
            End Set
        End Property
        Public Shadows Property ForeColor As Color
            Get
                Return DefaultCellStyle.ForeColor
            End Get
            Set(value As Color)
                DefaultCellStyle.ForeColor = value : MyBase.ForeColor = value
            End Set
        End Property

        Protected Overrides Sub OnSelectionChanged(e As EventArgs)
            MyBase.OnSelectionChanged(e)
            RaiseEvent SelChange(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnCellMouseMove(e As DataGridViewCellMouseEventArgs)
            _mouseRow = If(e.RowIndex < 0, 0, e.RowIndex + Hdr) : _mouseCol = e.ColumnIndex
            MyBase.OnCellMouseMove(e)
        End Sub
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            Dim h = HitTest(e.X, e.Y)
            _mouseRow = If(h.RowIndex < 0, If(h.Type = DataGridViewHitTestType.ColumnHeader, 0, -1), h.RowIndex + Hdr) : _mouseCol = h.ColumnIndex
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnColumnHeaderMouseClick(e As DataGridViewCellMouseEventArgs)
            MyBase.OnColumnHeaderMouseClick(e)
            If AllowSorting = AllowSortingEnum.None OrElse e.Button <> MouseButtons.Left Then Return
            Dim d = MyBase.Columns(e.ColumnIndex)
            Dim desc = d.HeaderCell.SortGlyphDirection = SortOrder.Ascending
            For Each x As DataGridViewColumn In MyBase.Columns : x.HeaderCell.SortGlyphDirection = SortOrder.None : Next
            Sort(If(desc, SortFlags.Descending, SortFlags.Ascending), e.ColumnIndex)
            d.HeaderCell.SortGlyphDirection = If(desc, SortOrder.Descending, SortOrder.Ascending)
        End Sub

        Protected Overrides Sub OnCellDoubleClick(e As DataGridViewCellEventArgs)
            MyBase.OnCellDoubleClick(e)
            If e.RowIndex >= 0 AndAlso Tree.Column = e.ColumnIndex AndAlso _rows(e.RowIndex + Hdr).IsNode Then
                Dim n = _rows(e.RowIndex + Hdr).Node : n.Collapsed = Not n.Collapsed
            End If
        End Sub

        ' AutoSearch: typed characters move the cursor to the first row whose cell in the current column starts with them.
        Private _search As String = "", _searchAt As Date
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse AutoSearch = AutoSearchEnum.None OrElse Char.IsControl(e.KeyChar) OrElse IsCurrentCellInEditMode OrElse Col < 0 Then Return
            If (Date.Now - _searchAt).TotalSeconds > 1 Then _search = ""
            _search &= e.KeyChar : _searchAt = Date.Now
            Dim r0 = If(AutoSearch = AutoSearchEnum.FromTop, _rows.Fixed, Math.Max(Row, _rows.Fixed))
            For r = r0 To _rows.Count - 1
                If _rows(r).Visible AndAlso GetDataDisplay(r, Col).StartsWith(_search, StringComparison.CurrentCultureIgnoreCase) Then Row = r : e.Handled = True : Exit For
            Next
        End Sub

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If keyData = Keys.Enter AndAlso KeyActionEnter = KeyActionEnum.None AndAlso Not IsCurrentCellInEditMode Then
                OnKeyDown(New KeyEventArgs(keyData)) : OnKeyPress(New KeyPressEventArgs(ChrW(13))) : Return True
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        Protected Overrides Function ProcessDataGridViewKey(e As KeyEventArgs) As Boolean
            ' A key that a KeyDown handler marked handled does not move the cursor (Mono's grid moves it all the same)
            If e.Handled Then Return True
            If e.KeyCode = Keys.Enter AndAlso KeyActionEnter = KeyActionEnum.None Then Return False
            Return MyBase.ProcessDataGridViewKey(e)
        End Function

        Protected Overrides Sub OnDataError(displayErrorDialogIfNoHandler As Boolean, e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
        End Sub

        ' ---- printing and files ----
        Public Function PrintGrid(docName As String) As Boolean
            Return PrintGrid(docName, PrintGridFlags.None, "", "")
        End Function
        Public Function PrintGrid(docName As String, flags As PrintGridFlags) As Boolean
            Return PrintGrid(docName, flags, "", "")
        End Function
        ''' <summary>
        ''' Printing in this stub lays out visible rows and columns as plain text, without cell
        ''' styles, shading or grid lines. ShowPrintDialog opens a preview dialog just as
        ''' ShowPreviewDialog does, where the library shows a print dialog, and FitToPage,
        ''' ShowPageSetupDialog and ShowHighlight are ignored.
        ''' </summary>
        Public Function PrintGrid(docName As String, flags As PrintGridFlags, header As String, footer As String) As Boolean
            Dim pd = PrintParameters.PrintDocument
            pd.DocumentName = docName
            Dim r0 = 0, page = 0
            Dim pages As Integer = 0
            Dim handler As PrintPageEventHandler =
                Sub(s, e)
                    page += 1
                    Dim g = e.Graphics, m = e.MarginBounds, y As Single = m.Top
                    Dim hf = If(PrintParameters.HeaderFont, Font), ff = If(PrintParameters.FooterFont, Font)
                    If header <> "" Then g.DrawString(header, hf, Brushes.Black, m.Left, y) : y += g.MeasureString(header, hf).Height + 4
                    Dim total = 0
                    For c = 0 To _cols.Count - 1
                        If _cols(c)._visible Then total += _cols(c).WidthDisplay
                    Next
                    Dim sc = If((flags And PrintGridFlags.FitToPageWidth) <> 0 AndAlso total > 0, CSng(m.Width) / total, 1.0F)
                    Dim lh = Font.GetHeight(g) + 2
                    Do While r0 < _rows.Count AndAlso y + lh < m.Bottom - 2 * lh
                        If _rows(r0).Visible Then
                            Dim x As Single = m.Left
                            For c = 0 To _cols.Count - 1
                                If Not _cols(c)._visible Then Continue For
                                Dim w = _cols(c).WidthDisplay * sc
                                g.DrawString(GetDataDisplay(r0, c), Font, Brushes.Black, New RectangleF(x, y, w, lh))
                                x += w
                            Next
                            y += lh
                        End If
                        r0 += 1
                    Loop
                    ' A tab, which the library uses to split the footer into left, centre and
                    ' right parts, becomes spaces here. {1}, the page count in the library, prints
                    ' as "?"; only {0}, the page number, is filled in.
                    If footer <> "" Then g.DrawString(String.Format(footer.Replace(vbTab, "   "), page, "?"), ff, Brushes.Black, m.Left, m.Bottom - lh)
                    e.HasMorePages = r0 < _rows.Count
                    If Not e.HasMorePages Then r0 = 0 : page = 0
                End Sub
            AddHandler pd.PrintPage, handler
            Try
                If (flags And (PrintGridFlags.ShowPreviewDialog Or PrintGridFlags.ShowPrintDialog)) <> 0 Then
                    Using dlg As New PrintPreviewDialog With {.Document = pd}
                        dlg.ShowDialog()
                    End Using
                Else
                    pd.Print()
                End If
                Return True
            Catch ex As Exception
                Return False
            Finally
                RemoveHandler pd.PrintPage, handler
            End Try
        End Function

        Public Sub SaveExcel(fileName As String)
            SaveExcel(fileName, "Sheet1", FileFlags.None)
        End Sub
        Public Sub SaveExcel(fileName As String, flags As FileFlags)
            SaveExcel(fileName, "Sheet1", flags)
        End Sub
        Public Sub SaveExcel(fileName As String, sheetName As String)
            SaveExcel(fileName, sheetName, FileFlags.None)
        End Sub
        ''' <summary>
        ''' Only raw cell values are written in this stub. FileFlags other than IncludeFixedCells
        ''' are ignored, so hidden rows and columns are saved too and values are not written as
        ''' displayed, unlike the library's VisibleOnly, SelectedRowsOnly and AsDisplayed.
        ''' </summary>
        Public Sub SaveExcel(fileName As String, sheetName As String, flags As FileFlags)
            Dim inc = (flags And FileFlags.IncludeFixedCells) <> 0
            Dim cells As New List(Of Object())
            For r = If(inc, 0, _rows.Fixed) To _rows.Count - 1
                Dim line As New List(Of Object)
                For c = If(inc, 0, _cols.Fixed) To _cols.Count - 1 : line.Add(GetData(r, c)) : Next
                cells.Add(line.ToArray())
            Next
            C1.C1Excel.XLFile.WriteTable(fileName, If(String.IsNullOrEmpty(sheetName), "Sheet1", sheetName), cells)
        End Sub
        Public Sub LoadExcel(fileName As String)
            LoadExcel(fileName, "", FileFlags.None)
        End Sub
        Public Sub LoadExcel(fileName As String, sheetName As String)
            LoadExcel(fileName, sheetName, FileFlags.None)
        End Sub
        Public Sub LoadExcel(fileName As String, sheetName As String, flags As FileFlags)
            Dim t = C1.C1Excel.XLFile.ReadTable(fileName, sheetName)
            Dim inc = (flags And FileFlags.IncludeFixedCells) <> 0
            Dim r0 = If(inc, 0, _rows.Fixed), c0 = If(inc, 0, _cols.Fixed)
            Dim w = 0
            For Each line In t : w = Math.Max(w, line.Length) : Next
            If w = 0 Then Return
            _redraw = False
            _rows.Count = r0 + t.Count : _cols.Count = Math.Max(c0 + w, _cols.Fixed)
            For Each row As Row In _rows.L
                If row._index >= r0 Then row.Values.Clear()
            Next
            For r = 0 To t.Count - 1
                For c = 0 To t(r).Length - 1 : _rows(r0 + r)(c0 + c) = t(r)(c) : Next
            Next
            Redraw = True
        End Sub
    End Class

    ' Extension-style helper called as C1.Win.C1FlexGrid.Extensions.SaveExcel(grid, file, sheet, flags).
    Public Module Extensions
        Public Sub SaveExcel(grid As C1FlexGrid, fileName As String, sheetName As String, flags As FileFlags)
            grid.SaveExcel(fileName, sheetName, flags)
        End Sub
    End Module
End Namespace

Namespace C1.Win.C1FlexGrid.Util.BaseControls
    Public Enum BorderStyleEnum : None : FixedSingle : Fixed3D : Light3D : XpThemes : End Enum
End Namespace
