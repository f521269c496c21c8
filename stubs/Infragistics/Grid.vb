' Stand-in for the outside library Infragistics (see README.md, Stand-ins): Infragistics.Win.UltraWinGrid.
' The grid is a Windows Forms DataGridView: it binds to a DataTable (or DataSet/list), shows its rows with the
' bands' column settings, selects and activates rows, gives cell values and raises the grid's events.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Infragistics.Win

Namespace Infragistics.Win.UltraWinGrid

    Public Enum Activation
        AllowEdit = 0
        ActivateOnly = 1
        NoEdit = 2
        Disabled = 3
    End Enum
    Public Enum AllowAddNew
        [Default] = 0
        No = 1
        Yes = 2
        NewRowButton = 3
    End Enum
    Public Enum AutoFitStyle
        None = 0
        ResizeAllColumns = 1
        ExtendLastColumn = 2
    End Enum
    Public Enum CardStyle
        MergedLabels = 0
        StandardLabels = 1
    End Enum
    Public Enum CellClickAction
        [Default] = 0
        RowSelect = 1
        Edit = 2
    End Enum
    Public Enum CellDisplayStyle
        [Default] = 0
        FormattedText = 1
    End Enum
    Public Enum ClippingOverride
        [Default] = 0
        Clip = 1
    End Enum
    Public Enum HeaderClickAction
        [Default] = 0
        SortSingle = 1
        SortMulti = 2
    End Enum
    Public Enum LabelPosition
        [Default] = 0
        Left = 1
    End Enum
    Public Enum RowConnectorStyle
        [Default] = 0
        None = 1
        Solid = 2
        Dashed = 3
    End Enum
    Public Enum RowFilterAction
        [Default] = 0
        HideFilteredOutRows = 1
    End Enum
    Public Enum RowLayoutStyle
        None = 0
        ColumnLayout = 1
    End Enum
    Public Enum RowSizing
        [Default] = 0
        Fixed = 1
        Free = 2
        AutoFixed = 3
    End Enum
    Public Enum Scrollbars
        [Default] = 0
        None = 1
        Horizontal = 2
        Vertical = 3
        Both = 4
        Automatic = 5
    End Enum
    Public Enum SelectType
        [Default] = 0
        None = 1
        [Single] = 2
        Extended = 3
        SingleAutoDrag = 4
        ExtendedAutoDrag = 5
    End Enum
    Public Enum SortComparisonType
        [Default] = 0
        CaseSensitive = 1
    End Enum
    Public Enum SortDirection
        [Default] = 0
        Ascending = 1
        Descending = 2
    End Enum
    Public Enum SortIndicator
        [Default] = 0
        None = 1
        Ascending = 2
        Descending = 3
        Disabled = 4
    End Enum
    Public Enum TabNavigation
        NextCell = 0
        NextControl = 1
        NextColumn = 2
    End Enum
    Public Enum UpdateMode
        OnRowChangeOrLostFocus = 0
        OnCellChange = 1
        OnCellChangeOrLostFocus = 2
        OnRowChange = 3
    End Enum
    Public Enum ViewStyle
        MultiBand = 0
        SingleBand = 1
    End Enum
    Public Enum ViewStyleBand
        Vertical = 0
        Horizontal = 1
        OutlookGroupBy = 2
    End Enum

    ''' Settings of a layout or a band; a change tells the grid to show it again.
    Public Class UltraGridOverride
        Friend Event Changed As EventHandler
        Private ReadOnly mApps As New Dictionary(Of String, Appearance)
        Private ReadOnly mVals As New Dictionary(Of String, Object)
        Private Function GetV(Of T)(name As String) As T
            Dim v As Object = Nothing
            Return If(mVals.TryGetValue(name, v), CType(v, T), Nothing)
        End Function
        Private Sub SetV(name As String, v As Object)
            mVals(name) = v
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Private Function GetA(name As String) As Appearance
            Dim a As Appearance = Nothing
            If Not mApps.TryGetValue(name, a) Then SetA(name, New Appearance) : a = mApps(name)
            Return a
        End Function
        Private Sub SetA(name As String, a As Appearance)
            Dim old As Appearance = Nothing
            If mApps.TryGetValue(name, old) AndAlso old IsNot Nothing Then RemoveHandler old.Changed, AddressOf Touch
            mApps(name) = a
            If a IsNot Nothing Then AddHandler a.Changed, AddressOf Touch
            Touch(Nothing, Nothing)
        End Sub
        Private Sub Touch(sender As Object, e As EventArgs)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Friend Function HasA(name As String) As Appearance
            Dim a As Appearance = Nothing
            mApps.TryGetValue(name, a)
            Return a
        End Function
        Public Property AllowAddNew As AllowAddNew
            Get
                Return GetV(Of AllowAddNew)("AllowAddNew")
            End Get
            Set(value As AllowAddNew)
                SetV("AllowAddNew", value)
            End Set
        End Property
        Public Property AllowDelete As DefaultableBoolean
            Get
                Return GetV(Of DefaultableBoolean)("AllowDelete")
            End Get
            Set(value As DefaultableBoolean)
                SetV("AllowDelete", value)
            End Set
        End Property
        Public Property AllowUpdate As DefaultableBoolean
            Get
                Return GetV(Of DefaultableBoolean)("AllowUpdate")
            End Get
            Set(value As DefaultableBoolean)
                SetV("AllowUpdate", value)
            End Set
        End Property
        Public Property RowSelectors As DefaultableBoolean
            Get
                Return GetV(Of DefaultableBoolean)("RowSelectors")
            End Get
            Set(value As DefaultableBoolean)
                SetV("RowSelectors", value)
            End Set
        End Property
        Public Property SelectTypeRow As SelectType
            Get
                Return GetV(Of SelectType)("SelectTypeRow")
            End Get
            Set(value As SelectType)
                SetV("SelectTypeRow", value)
            End Set
        End Property
        Public Property HeaderClickAction As HeaderClickAction
            Get
                Return GetV(Of HeaderClickAction)("HeaderClickAction")
            End Get
            Set(value As HeaderClickAction)
                SetV("HeaderClickAction", value)
            End Set
        End Property
        Public Property RowSelectorWidth As Integer
            Get
                Return GetV(Of Integer)("RowSelectorWidth")
            End Get
            Set(value As Integer)
                SetV("RowSelectorWidth", value)
            End Set
        End Property
        ''' <summary>
        ''' These override settings are only stored in this stub, because ApplyLayout never reads
        ''' them. In Infragistics they govern row filtering, cell click, padding, header style,
        ''' selection limits, null text and row sizing.
        ''' </summary>
        Public Property AllowRowFiltering As DefaultableBoolean
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property CellClickAction As CellClickAction
        Public Property CellPadding As Integer
        Public Property HeaderStyle As HeaderStyle
        Public Property MaxSelectedRows As Integer
        Public Property NullText As String
        Public Property RowFilterAction As RowFilterAction
        Public Property RowSizing As RowSizing
        Public Property RowSpacingBefore As Integer
        Public Property SelectTypeCell As SelectType
        Public Property SelectTypeCol As SelectType
        Public Property SelectTypeGroupByRow As SelectType
        Public Property ActiveRowAppearance As Appearance
            Get
                Return GetA("ActiveRow")
            End Get
            Set(value As Appearance)
                SetA("ActiveRow", value)
            End Set
        End Property
        Public Property SelectedRowAppearance As Appearance
            Get
                Return GetA("SelectedRow")
            End Get
            Set(value As Appearance)
                SetA("SelectedRow", value)
            End Set
        End Property
        Public Property HeaderAppearance As Appearance
            Get
                Return GetA("Header")
            End Get
            Set(value As Appearance)
                SetA("Header", value)
            End Set
        End Property
        Public Property RowAppearance As Appearance
            Get
                Return GetA("Row")
            End Get
            Set(value As Appearance)
                SetA("Row", value)
            End Set
        End Property
        Public Property CellAppearance As Appearance
            Get
                Return GetA("Cell")
            End Get
            Set(value As Appearance)
                SetA("Cell", value)
            End Set
        End Property
        ''' <summary>
        ''' Unlike the appearances above, these two are plain properties that raise no Changed event
        ''' and are never applied here. Infragistics draws the card area and the row selectors with
        ''' them.
        ''' </summary>
        Public Property CardAreaAppearance As Appearance
        Public Property RowSelectorAppearance As Appearance
    End Class

    Public Class AddNewBox
        Public Property Prompt As String
    End Class
    Public Class GroupByBox
        Public Property Prompt As String
    End Class

    Public Class RowScrollRegion
        Friend Grid As UltraGrid
        Private mPos As Integer
        Public Sub New(extent As Integer)
        End Sub
        Friend Sub New(grid As UltraGrid)
            Me.Grid = grid
        End Sub
        Public Property ScrollPosition As Integer
            Get
                Return If(Grid Is Nothing, mPos, Grid.FirstDisplayedScrollingRowIndex)
            End Get
            Set(value As Integer)
                mPos = value
                If Grid IsNot Nothing AndAlso value >= 0 AndAlso value < Grid.Rows.Count Then Grid.FirstDisplayedScrollingRowIndex = value
            End Set
        End Property
        Public Sub ScrollRowIntoView(row As UltraGridRow)
            If Grid IsNot Nothing AndAlso row IsNot Nothing Then ScrollPosition = row.Index
        End Sub
    End Class

    Public Class ColScrollRegion
        Private ReadOnly mGrid As UltraGrid
        Friend Sub New(grid As UltraGrid)
            mGrid = grid
        End Sub
        Public Sub ScrollRowIntoView(row As UltraGridRow, Optional region As RowScrollRegion = Nothing)
            If row IsNot Nothing AndAlso row.Index >= 0 Then mGrid.FirstDisplayedScrollingRowIndex = row.Index
        End Sub
    End Class

    ''' The grid's layout: bands, their columns and the shared settings.
    Public Class UltraGridLayout
        Friend ReadOnly Grid As UltraGrid
        Private WithEvents mOverride As New UltraGridOverride
        Public ReadOnly Property Bands As BandsCollection
        Public ReadOnly Property AddNewBox As New AddNewBox
        Public ReadOnly Property GroupByBox As New GroupByBox
        Public ReadOnly Property RowScrollRegions As New List(Of RowScrollRegion)
        ''' <summary>
        ''' Apart from the back color of Appearance, which ApplyLayout copies to the grid
        ''' background, these layout settings are only stored in this stub. Scrollbars, tab
        ''' navigation, view style and row connectors keep DataGridView behaviour instead of
        ''' following them as Infragistics does.
        ''' </summary>
        Public Property Appearance As Appearance
        Public Property CaptionAppearance As Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property InterBandSpacing As Integer
        Public Property PriorityScrolling As Boolean
        Public Property RowConnectorColor As Color
        Public Property RowConnectorStyle As RowConnectorStyle
        Public Property Scrollbars As Scrollbars
        Public Property TabNavigation As TabNavigation
        Public Property ViewStyle As ViewStyle
        Public Property ViewStyleBand As ViewStyleBand
        Private mFit As AutoFitStyle
        Friend Sub New(grid As UltraGrid)
            Me.Grid = grid
            Bands = New BandsCollection(Me)
        End Sub
        Public ReadOnly Property Override As UltraGridOverride
            Get
                Return mOverride
            End Get
        End Property
        Public ReadOnly Property BandsSerializer As BandsCollection
            Get
                Return Bands
            End Get
        End Property
        Public Property AutoFitStyle As AutoFitStyle
            Get
                Return mFit
            End Get
            Set(value As AutoFitStyle)
                mFit = value : Grid.ApplyLayout()
            End Set
        End Property
        Public ReadOnly Property UIElement As UIElement
            Get
                Return New UIElement(Grid, Nothing)
            End Get
        End Property
        Private Sub OverrideChanged(sender As Object, e As EventArgs) Handles mOverride.Changed
            Grid.ApplyLayout()
        End Sub
    End Class

    Public Class BandsCollection
        Inherits System.Collections.ObjectModel.Collection(Of UltraGridBand)
        Private ReadOnly mLayout As UltraGridLayout
        Friend Sub New(layout As UltraGridLayout)
            mLayout = layout
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As UltraGridBand)
            If Count > 0 AndAlso MyBase.Item(0).Auto AndAlso Not item.Auto Then
                RemoveAt(0) : index = Math.Min(index, Count)
            End If
            item.Layout = mLayout
            MyBase.InsertItem(index, item)
        End Sub
        ''' Band i; the first band is made when it is asked for before any is bound.
        Default Public Overloads ReadOnly Property Item(index As Integer) As UltraGridBand
            Get
                While Count <= index
                    Add(New UltraGridBand(If(Count = 0, "", "Band" & Count), Count - 1) With {.Auto = True})
                End While
                Return MyBase.Item(index)
            End Get
        End Property
        Default Public Overloads ReadOnly Property Item(key As String) As UltraGridBand
            Get
                For Each b In Me
                    If String.Equals(b.Key, key, StringComparison.OrdinalIgnoreCase) Then Return b
                Next
                Return Item(0)
            End Get
        End Property
    End Class

    Public Class CardSettings
        Public Property CaptionField As String
        Public Property LabelWidth As Integer
        Public Property MaxCardAreaCols As Integer
        Public Property Style As CardStyle
        Public Property Width As Integer
        Public Property ShowCaption As Boolean
    End Class

    Public Class UltraGridBand
        Friend Layout As UltraGridLayout, Auto As Boolean
        Private WithEvents mOverride As New UltraGridOverride
        Public ReadOnly Property Key As String
        Public ReadOnly Property Columns As ColumnsCollection
        Public ReadOnly Property CardSettings As New CardSettings
        ''' <summary>
        ''' RowLayoutStyle, RowLayoutLabelPosition, CardView and CardSettings are only stored, so
        ''' rows always show as a plain table here. Infragistics arranges them as cards or as a row
        ''' layout from these settings.
        ''' </summary>
        Public Property RowLayoutStyle As RowLayoutStyle
        Public Property RowLayoutLabelPosition As LabelPosition
        Public Property CardView As Boolean
        ''' <summary>
        ''' parentIndex is ignored, so no band gets a parent and no child rows are ever shown. In
        ''' Infragistics this argument links a child band to its parent band.
        ''' </summary>
        Public Sub New(key As String, parentIndex As Integer)
            Me.Key = key
            Columns = New ColumnsCollection(Me)
        End Sub
        Public ReadOnly Property Override As UltraGridOverride
            Get
                Return mOverride
            End Get
        End Property
        Public ReadOnly Property Index As Integer
            Get
                Return If(Layout Is Nothing, 0, Layout.Bands.IndexOf(Me))
            End Get
        End Property
        Private Sub OverrideChanged(sender As Object, e As EventArgs) Handles mOverride.Changed
            If Layout IsNot Nothing Then Layout.Grid.ApplyLayout()
        End Sub
    End Class

    Public Class ColumnsCollection
        Inherits System.Collections.ObjectModel.Collection(Of UltraGridColumn)
        Private ReadOnly mBand As UltraGridBand
        Friend Sub New(band As UltraGridBand)
            mBand = band
        End Sub
        Public Sub AddRange(columns As Object())
            For Each c In columns
                Add(DirectCast(c, UltraGridColumn))
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As UltraGridColumn)
            item.Band = mBand
            MyBase.InsertItem(index, item)
        End Sub
        Friend Function Find(key As String) As UltraGridColumn
            For Each c In Me
                If String.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function
        Public Function Exists(key As String) As Boolean
            Return Find(key) IsNot Nothing
        End Function
        Default Public Overloads ReadOnly Property Item(key As String) As UltraGridColumn
            Get
                Dim c = Find(key)
                If c Is Nothing Then Throw New ArgumentException("Key not found: " & key, "key")
                Return c
            End Get
        End Property
    End Class

    Public Class ColumnHeader
        Private ReadOnly mCol As UltraGridColumn
        Private mCaption As String
        Private mPos As Integer = -1
        Public Property Editor As Object
        Public Property Appearance As Appearance
        Friend Sub New(col As UltraGridColumn)
            mCol = col
        End Sub
        Public Property Caption As String
            Get
                Return If(mCaption, mCol.Key)
            End Get
            Set(value As String)
                mCaption = value : mCol.Apply()
            End Set
        End Property
        Public Property VisiblePosition As Integer
            Get
                Return mPos
            End Get
            Set(value As Integer)
                mPos = value : mCol.Apply()
            End Set
        End Property
    End Class

    Public Class RowLayoutColumnInfo
        Public Property OriginX As Integer
        Public Property OriginY As Integer
        Public Property SpanX As Integer
        Public Property SpanY As Integer
        Public Property PreferredCellSize As Size
        Public Property LabelPosition As LabelPosition
    End Class

    ''' A column of a band; once bound it shows through the grid's DataGridViewColumn of the same key.
    Public Class UltraGridColumn
        Friend Band As UltraGridBand
        Friend Col As DataGridViewColumn
        Private WithEvents mCellApp As Appearance
        Private mWidth As Integer, mFormat As String, mHidden As Boolean, mSort As SortIndicator, mAct As Activation, mNull As String
        Public ReadOnly Property Key As String
        Public ReadOnly Property Header As ColumnHeader
        Public ReadOnly Property RowLayoutColumnInfo As New RowLayoutColumnInfo
        Public Property DataType As Type
        ''' <summary>
        ''' These column settings are stored without effect in this stub. Infragistics uses them for
        ''' auto-complete, input masks, filter rows, sort comparison, group-by hiding, cell display
        ''' and the first sort direction.
        ''' </summary>
        Public Property AutoCompleteMode As Infragistics.Win.AutoCompleteMode
        Public Property PromptChar As Char
        Public Property AllowRowFiltering As DefaultableBoolean
        Public Property MaskInput As String
        Public Property ValueBasedAppearance As ConditionValueAppearance
        Public Property SortComparisonType As SortComparisonType
        Public Property HiddenWhenGroupBy As DefaultableBoolean
        Public Property CellDisplayStyle As CellDisplayStyle
        Public Property InitialSortDirection As SortDirection
        Public Sub New(key As String)
            Me.Key = key
            Header = New ColumnHeader(Me)
        End Sub
        Public Sub New(key As String, index As Integer)
            Me.New(key)
        End Sub
        ''' <summary>
        ''' index, valueList and sortedIndex are ignored here, as is index in the two-argument form,
        ''' and only the sort indicator and hidden flag are kept. Infragistics also uses the value
        ''' list and the column's place among the sorted columns.
        ''' </summary>
        Public Sub New(key As String, index As Integer, valueList As Object, sortedIndex As Integer, sortIndicator As SortIndicator, hidden As Boolean)
            Me.New(key)
            mSort = sortIndicator : mHidden = hidden
        End Sub
        Public ReadOnly Property Index As Integer
            Get
                Return If(Band Is Nothing, -1, Band.Columns.IndexOf(Me))
            End Get
        End Property
        Public Property Width As Integer
            Get
                Return If(Col IsNot Nothing, Col.Width, mWidth)
            End Get
            Set(value As Integer)
                mWidth = value : Apply()
            End Set
        End Property
        Public Property Format As String
            Get
                Return mFormat
            End Get
            Set(value As String)
                mFormat = value : Apply()
            End Set
        End Property
        Public Property Hidden As Boolean
            Get
                Return mHidden
            End Get
            Set(value As Boolean)
                mHidden = value : Apply()
            End Set
        End Property
        Public Property SortIndicator As SortIndicator
            Get
                Return mSort
            End Get
            Set(value As SortIndicator)
                mSort = value : Apply()
                If Col IsNot Nothing AndAlso (value = SortIndicator.Ascending OrElse value = SortIndicator.Descending) Then
                    Col.DataGridView.Sort(Col, If(value = SortIndicator.Ascending, ListSortDirection.Ascending, ListSortDirection.Descending))
                End If
            End Set
        End Property
        Public Property CellActivation As Activation
            Get
                Return mAct
            End Get
            Set(value As Activation)
                mAct = value : Apply()
            End Set
        End Property
        Public Property NullText As String
            Get
                Return mNull
            End Get
            Set(value As String)
                mNull = value : Apply()
            End Set
        End Property
        Public Property CellAppearance As Appearance
            Get
                If mCellApp Is Nothing Then mCellApp = New Appearance
                Return mCellApp
            End Get
            Set(value As Appearance)
                mCellApp = value : Apply()
            End Set
        End Property
        Private Sub CellAppChanged(sender As Object, e As EventArgs) Handles mCellApp.Changed
            Apply()
        End Sub
        ''' Shows the settings through the bound column.
        Friend Sub Apply()
            If Col Is Nothing Then Return
            If mWidth > 0 Then Col.Width = mWidth
            Col.Visible = Not mHidden
            Col.HeaderText = Header.Caption
            Col.DefaultCellStyle.Format = mFormat
            Col.DefaultCellStyle.NullValue = If(mNull, "")
            If mCellApp IsNot Nothing Then mCellApp.ApplyTo(Col.DefaultCellStyle, Nothing)
            Col.ReadOnly = mAct = Activation.Disabled OrElse mAct = Activation.NoEdit OrElse mAct = Activation.ActivateOnly
            If mSort = SortIndicator.Disabled Then Col.SortMode = DataGridViewColumnSortMode.NotSortable
            If Header.VisiblePosition >= 0 AndAlso Header.VisiblePosition < Col.DataGridView.Columns.Count Then
                Try
                    Col.DisplayIndex = Header.VisiblePosition
                Catch
                End Try
            End If
        End Sub
    End Class

    Public Class CellsCollection
        Implements IEnumerable(Of UltraGridCell)
        Private ReadOnly mRow As UltraGridRow
        Friend Sub New(row As UltraGridRow)
            mRow = row
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return mRow.DgvRow.Cells.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(key As String) As UltraGridCell
            Get
                Dim g = mRow.Grid
                Dim c = g.DisplayLayout.Bands(0).Columns.Find(key)
                If c Is Nothing OrElse c.Col Is Nothing Then Throw New ArgumentException("Key not found: " & key, "key")
                Return New UltraGridCell(mRow, c)
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer) As UltraGridCell
            Get
                Dim cols = mRow.Grid.DisplayLayout.Bands(0).Columns
                If index < cols.Count AndAlso cols(index).Col IsNot Nothing Then Return New UltraGridCell(mRow, cols(index))
                Return New UltraGridCell(mRow, mRow.Grid.BandColumn(mRow.Grid.Columns(index)))
            End Get
        End Property
        Default Public ReadOnly Property Item(column As UltraGridColumn) As UltraGridCell
            Get
                Return New UltraGridCell(mRow, column)
            End Get
        End Property
        Public Function GetEnumerator() As IEnumerator(Of UltraGridCell) Implements IEnumerable(Of UltraGridCell).GetEnumerator
            Return Enumerable.Range(0, Count).Select(Function(i) Item(i)).GetEnumerator()
        End Function
        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class UltraGridCell
        Public ReadOnly Property Row As UltraGridRow
        Public ReadOnly Property Column As UltraGridColumn
        Friend Sub New(row As UltraGridRow, column As UltraGridColumn)
            Me.Row = row : Me.Column = column
        End Sub
        Friend ReadOnly Property Cell As DataGridViewCell
            Get
                Return Row.DgvRow.Cells(Column.Col.Index)
            End Get
        End Property
        Public Property Value As Object
            Get
                Dim drv = TryCast(Row.DgvRow.DataBoundItem, DataRowView)
                Dim v = If(drv IsNot Nothing AndAlso drv.Row.Table.Columns.Contains(Column.Key), drv(Column.Key), Cell.Value)
                Return If(v Is Nothing, DBNull.Value, v)
            End Get
            Set(value As Object)
                Dim drv = TryCast(Row.DgvRow.DataBoundItem, DataRowView)
                If drv IsNot Nothing AndAlso drv.Row.Table.Columns.Contains(Column.Key) Then
                    drv(Column.Key) = If(value, DBNull.Value)
                    Row.Grid.InvalidateRow(Row.Index)
                Else
                    Cell.Value = value
                End If
            End Set
        End Property
        Public ReadOnly Property Text As String
            Get
                Dim v = Value
                If v Is Nothing OrElse IsDBNull(v) Then Return If(Column.NullText, "")
                Dim fmt = Column.Format
                If Not String.IsNullOrEmpty(fmt) AndAlso TypeOf v Is IFormattable Then Return DirectCast(v, IFormattable).ToString(fmt, Nothing)
                Return v.ToString()
            End Get
        End Property
        Public ReadOnly Property Appearance As Appearance
            Get
                ' Each read makes a new Appearance that only pushes later changes to the cell's
                ' style, so values set earlier cannot be read back. In Infragistics a cell keeps
                ' one Appearance object.
                Dim a As New Appearance
                Dim c = Cell
                AddHandler a.Changed, Sub() a.ApplyTo(c.Style, Nothing)
                Return a
            End Get
        End Property
        Public Sub Activate()
            Row.Grid.CurrentCell = Cell
        End Sub
    End Class

    ''' A row of the grid, over the DataGridViewRow that shows it.
    Public Class UltraGridRow
        Friend ReadOnly Grid As UltraGrid
        Friend ReadOnly DgvRow As DataGridViewRow
        Private WithEvents mApp As Appearance
        Friend Sub New(grid As UltraGrid, row As DataGridViewRow)
            Me.Grid = grid : DgvRow = row
        End Sub
        Public ReadOnly Property Index As Integer
            Get
                Return DgvRow.Index
            End Get
        End Property
        Public ReadOnly Property Cells As New CellsCollection(Me)
        Public ReadOnly Property Band As UltraGridBand
            Get
                ' Every row reports band 0 in this stub, which has no child rows. In Infragistics
                ' a row gives the band it belongs to.
                Return Grid.DisplayLayout.Bands(0)
            End Get
        End Property
        Public ReadOnly Property ListObject As Object
            Get
                Return DgvRow.DataBoundItem
            End Get
        End Property
        Public Property Selected As Boolean
            Get
                Return DgvRow.Selected
            End Get
            Set(value As Boolean)
                DgvRow.Selected = value
            End Set
        End Property
        Public Property Hidden As Boolean
            Get
                Return Not DgvRow.Visible
            End Get
            Set(value As Boolean)
                DgvRow.Visible = Not value
            End Set
        End Property
        Public Sub Activate()
            Grid.ActiveRow = Me
        End Sub
        Public Property Appearance As Appearance
            Get
                If mApp Is Nothing Then mApp = New Appearance
                Return mApp
            End Get
            Set(value As Appearance)
                mApp = value : AppChanged(Nothing, Nothing)
            End Set
        End Property
        Private Sub AppChanged(sender As Object, e As EventArgs) Handles mApp.Changed
            If mApp IsNot Nothing Then mApp.ApplyTo(DgvRow.DefaultCellStyle, Nothing)
        End Sub
    End Class

    Public Class RowsCollection
        Implements IEnumerable(Of UltraGridRow)
        Private ReadOnly mGrid As UltraGrid
        Friend Sub New(grid As UltraGrid)
            mGrid = grid
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return mGrid.BaseRows.Count - If(mGrid.AllowUserToAddRows, 1, 0)
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer) As UltraGridRow
            Get
                Return mGrid.Wrap(mGrid.BaseRows(index))
            End Get
        End Property
        Public Function GetEnumerator() As IEnumerator(Of UltraGridRow) Implements IEnumerable(Of UltraGridRow).GetEnumerator
            Return Enumerable.Range(0, Count).Select(Function(i) Item(i)).GetEnumerator()
        End Function
        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class SelectedRowsCollection
        Inherits List(Of UltraGridRow)
    End Class
    Public Class SelectedCellsCollection
        Inherits List(Of UltraGridCell)
    End Class

    ''' What is selected in the grid now.
    Public Class Selected
        Private ReadOnly mGrid As UltraGrid
        Friend Sub New(grid As UltraGrid)
            mGrid = grid
        End Sub
        Public ReadOnly Property Rows As SelectedRowsCollection
            Get
                Dim r As New SelectedRowsCollection
                For Each dr As DataGridViewRow In mGrid.SelectedRows
                    r.Add(mGrid.Wrap(dr))
                Next
                r.Sort(Function(a, b) a.Index.CompareTo(b.Index))
                Return r
            End Get
        End Property
        Public ReadOnly Property Cells As SelectedCellsCollection
            Get
                Dim r As New SelectedCellsCollection
                ' DataGridView counts every cell of a selected row as selected, so under full-row
                ' selection this list holds all the cells of the selected rows. In Infragistics,
                ' Selected.Cells holds only cells that were selected on their own.
                For Each dc As DataGridViewCell In mGrid.SelectedCells
                    r.Add(New UltraGridCell(mGrid.Wrap(mGrid.BaseRows(dc.RowIndex)), mGrid.BandColumn(dc.OwningColumn)))
                Next
                Return r
            End Get
        End Property
    End Class

    Public Class InitializeLayoutEventArgs
        Inherits EventArgs
        Public ReadOnly Property Layout As UltraGridLayout
        Public Sub New(layout As UltraGridLayout)
            Me.Layout = layout
        End Sub
    End Class

    Public Class InitializeRowEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As UltraGridRow
        Public ReadOnly Property ReInitialize As Boolean
        Public Sub New(row As UltraGridRow, reInitialize As Boolean)
            Me.Row = row : Me.ReInitialize = reInitialize
        End Sub
    End Class

    ''' <summary>
    ''' PrintRows uses only the PageHeader and PageFooter text from this class. Heights,
    ''' appearances, borders, FitWidthToPages and ClippingOverride are ignored in this stub, while
    ''' Infragistics applies them to the printed pages.
    ''' </summary>
    Public Class LogicalPageLayoutInfo
        Public Property FitWidthToPages As Integer
        Public Property PageHeader As String
        Public Property PageHeaderHeight As Integer
        Public Property PageHeaderAppearance As New Appearance
        Public Property PageHeaderBorderStyle As UIElementBorderStyle
        Public Property PageFooter As String
        Public Property PageFooterHeight As Integer
        Public Property PageFooterAppearance As New Appearance
        Public Property PageFooterBorderStyle As UIElementBorderStyle
        Public Property ClippingOverride As ClippingOverride
    End Class

    Public Class CancelablePrintPreviewEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property DefaultLogicalPageLayoutInfo As New LogicalPageLayoutInfo
        Public ReadOnly Property PrintDocument As PrintDocument
        Public Sub New(doc As PrintDocument)
            PrintDocument = doc
        End Sub
    End Class

    ''' The grid control.
    Public Class UltraGrid
        Inherits DataGridView
        Private ReadOnly mWrap As New Dictionary(Of DataGridViewRow, UltraGridRow)
        Private mLastRow As Integer = -1, mBinding As Boolean, mApplying As Boolean
        Private mDown As Point, mDownRow As Integer = -1, mDragRaised As Boolean
        Public Event InitializeLayout As EventHandler(Of InitializeLayoutEventArgs)
        Public Event InitializeRow As EventHandler(Of InitializeRowEventArgs)
        Public Event AfterRowActivate As EventHandler
        Public Event SelectionDrag As CancelEventHandler
        Public Event InitializePrintPreview As EventHandler(Of CancelablePrintPreviewEventArgs)
        Public ReadOnly Property DisplayLayout As UltraGridLayout
        Public Shadows ReadOnly Property Rows As RowsCollection
        Public ReadOnly Property Selected As Selected
        Public ReadOnly Property ActiveRowScrollRegion As RowScrollRegion
        Public ReadOnly Property ActiveColScrollRegion As ColScrollRegion
        ''' <summary>
        ''' UpdateMode, UseOsThemes and UseFlatMode are only stored. Edits commit by DataGridView's
        ''' own rules rather than at the moment UpdateMode names, as they would in Infragistics.
        ''' </summary>
        Public Property UpdateMode As UpdateMode
        Public Property UseOsThemes As DefaultableBoolean
        Public Property UseFlatMode As DefaultableBoolean

        Public Sub New()
            DisplayLayout = New UltraGridLayout(Me)
            Rows = New RowsCollection(Me)
            Selected = New Selected(Me)
            ActiveRowScrollRegion = New RowScrollRegion(Me)
            ActiveColScrollRegion = New ColScrollRegion(Me)
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            MultiSelect = False
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
            RowHeadersWidth = 24
            BackgroundColor = SystemColors.Window
            EnableHeadersVisualStyles = False
        End Sub

        Friend ReadOnly Property BaseRows As DataGridViewRowCollection
            Get
                Return MyBase.Rows
            End Get
        End Property

        Friend Function Wrap(r As DataGridViewRow) As UltraGridRow
            Dim w As UltraGridRow = Nothing
            If Not mWrap.TryGetValue(r, w) Then
                w = New UltraGridRow(Me, r)
                mWrap(r) = w
            End If
            Return w
        End Function

        Friend Function BandColumn(dc As DataGridViewColumn) As UltraGridColumn
            Dim band = DisplayLayout.Bands(0)
            Dim key = If(String.IsNullOrEmpty(dc.DataPropertyName), dc.Name, dc.DataPropertyName)
            Dim c = band.Columns.Find(key)
            If c Is Nothing Then
                c = New UltraGridColumn(key)
                band.Columns.Add(c)
            End If
            c.Col = dc
            Return c
        End Function

        ''' Binds the grid; the bands' columns then show the source's columns and InitializeLayout is raised.
        Public Shadows Property DataSource As Object
            Get
                Return MyBase.DataSource
            End Get
            Set(value As Object)
                mBinding = True
                Try
                    mWrap.Clear()
                    For Each c In DisplayLayout.Bands(0).Columns
                        c.Col = Nothing
                    Next
                    Dim ds = TryCast(value, DataSet)
                    If ds IsNot Nothing AndAlso String.IsNullOrEmpty(DataMember) AndAlso ds.Tables.Count > 0 Then MyBase.DataMember = ds.Tables(0).TableName
                    If BindingContext Is Nothing Then BindingContext = New BindingContext
                    MyBase.DataSource = value
                    If value IsNot Nothing Then
                        Dim band = DisplayLayout.Bands(0)
                        For Each k In SourceKeys(value)
                            If band.Columns.Find(k) Is Nothing Then band.Columns.Add(New UltraGridColumn(k))
                        Next
                    End If
                    LinkColumns()
                Finally
                    mBinding = False
                End Try
                If value IsNot Nothing Then
                    RaiseEvent InitializeLayout(Me, New InitializeLayoutEventArgs(DisplayLayout))
                    ApplyLayout()
                    For i = 0 To Rows.Count - 1
                        ' Rows always get ReInitialize False, because InitializeRow is raised only
                        ' here and when rows are added. Infragistics also raises it with True
                        ' after a row's values change.
                        RaiseEvent InitializeRow(Me, New InitializeRowEventArgs(Rows(i), False))
                    Next
                End If
                mLastRow = If(CurrentRow Is Nothing, -1, CurrentRow.Index)
            End Set
        End Property

        ''' The column names a data source offers.
        Private Function SourceKeys(src As Object) As IEnumerable(Of String)
            Dim ds = TryCast(src, DataSet)
            If ds IsNot Nothing Then src = If(String.IsNullOrEmpty(DataMember), ds.Tables(0), ds.Tables(DataMember))
            If TypeOf src Is DataView Then src = DirectCast(src, DataView).Table
            If TypeOf src Is DataTable Then Return DirectCast(src, DataTable).Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToList()
            Dim tl = TryCast(src, ITypedList)
            If tl IsNot Nothing Then Return tl.GetItemProperties(Nothing).Cast(Of PropertyDescriptor)().Select(Function(p) p.Name).ToList()
            Dim l = TryCast(src, IList)
            If l IsNot Nothing AndAlso l.Count > 0 AndAlso l(0) IsNot Nothing Then Return TypeDescriptor.GetProperties(l(0)).Cast(Of PropertyDescriptor)().Select(Function(p) p.Name).ToList()
            Return New String() {}
        End Function

        Private Sub LinkColumns()
            For Each dc As DataGridViewColumn In Columns
                BandColumn(dc)
            Next
            ApplyLayout()
        End Sub

        Protected Overrides Sub OnDataBindingComplete(e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            mWrap.Clear()
            If Not mBinding Then LinkColumns()
        End Sub

        ''' Shows the layout's and band's settings through the DataGridView.
        Friend Sub ApplyLayout()
            If mApplying Then Return
            mApplying = True
            Try
                Dim ov = DisplayLayout.Override
                Dim hasBand = DisplayLayout.Bands.Count > 0
                Dim bo = If(hasBand, DisplayLayout.Bands(0).Override, New UltraGridOverride)
                Dim upd = If(bo.AllowUpdate <> 0, bo.AllowUpdate, ov.AllowUpdate)
                Dim del = If(bo.AllowDelete <> 0, bo.AllowDelete, ov.AllowDelete)
                Dim add = If(bo.AllowAddNew <> 0, bo.AllowAddNew, ov.AllowAddNew)
                Dim sel = If(bo.SelectTypeRow <> 0, bo.SelectTypeRow, ov.SelectTypeRow)
                [ReadOnly] = upd = DefaultableBoolean.False
                AllowUserToDeleteRows = del = DefaultableBoolean.True
                Dim wantAdd = (add = AllowAddNew.Yes OrElse add = AllowAddNew.NewRowButton) AndAlso Not [ReadOnly]
                If AllowUserToAddRows <> wantAdd Then AllowUserToAddRows = wantAdd
                MultiSelect = sel = SelectType.Extended OrElse sel = SelectType.ExtendedAutoDrag
                RowHeadersVisible = ov.RowSelectors <> DefaultableBoolean.False
                Dim rsw = If(bo.RowSelectorWidth > 0, bo.RowSelectorWidth, ov.RowSelectorWidth)
                If rsw >= 4 Then RowHeadersWidth = rsw
                Dim act = If(bo.HasA("ActiveRow"), ov.HasA("ActiveRow"))
                If act Is Nothing OrElse act.BackColor.IsEmpty Then act = ov.HasA("SelectedRow")
                If act IsNot Nothing AndAlso Not act.BackColor.IsEmpty Then DefaultCellStyle.SelectionBackColor = act.BackColor
                If act IsNot Nothing AndAlso Not act.ForeColor.IsEmpty Then DefaultCellStyle.SelectionForeColor = act.ForeColor
                Dim ha = If(bo.HasA("Header"), ov.HasA("Header"))
                If ha IsNot Nothing Then ha.ApplyTo(ColumnHeadersDefaultCellStyle, Font)
                Dim ra = ov.HasA("Row")
                If ra IsNot Nothing Then ra.ApplyTo(RowsDefaultCellStyle, Nothing)
                Dim ca = ov.HasA("Cell")
                If ca IsNot Nothing Then ca.ApplyTo(DefaultCellStyle, Nothing)
                If DisplayLayout.Appearance IsNot Nothing AndAlso Not DisplayLayout.Appearance.BackColor.IsEmpty Then BackgroundColor = DisplayLayout.Appearance.BackColor
                Dim sortable = ov.HeaderClickAction <> HeaderClickAction.Default OrElse bo.HeaderClickAction <> HeaderClickAction.Default
                For Each c In If(hasBand, DisplayLayout.Bands(0).Columns, New ColumnsCollection(Nothing))
                    If c.Col Is Nothing Then Continue For
                    c.Col.SortMode = If(sortable, DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable)
                    c.Apply()
                Next
                Select Case DisplayLayout.AutoFitStyle
                    Case AutoFitStyle.ResizeAllColumns
                        AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
                    Case AutoFitStyle.ExtendLastColumn
                        Dim last = VisibleColumns().LastOrDefault()
                        If last IsNot Nothing Then last.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                End Select
            Finally
                mApplying = False
            End Try
        End Sub

        Friend Function VisibleColumns() As List(Of DataGridViewColumn)
            Return Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
        End Function

        ''' The row the grid has made current.
        Public Property ActiveRow As UltraGridRow
            Get
                Return If(CurrentRow Is Nothing, Nothing, Wrap(CurrentRow))
            End Get
            Set(value As UltraGridRow)
                If value Is Nothing Then
                    CurrentCell = Nothing
                    Return
                End If
                Dim first = VisibleColumns().FirstOrDefault()
                If first IsNot Nothing Then CurrentCell = value.DgvRow.Cells(first.Index)
            End Set
        End Property

        Protected Overrides Sub OnRowsAdded(e As DataGridViewRowsAddedEventArgs)
            MyBase.OnRowsAdded(e)
            If mBinding Then Return
            For i = e.RowIndex To Math.Min(e.RowIndex + e.RowCount, Rows.Count) - 1
                RaiseEvent InitializeRow(Me, New InitializeRowEventArgs(Rows(i), False))
            Next
        End Sub

        Protected Overrides Sub OnCurrentCellChanged(e As EventArgs)
            MyBase.OnCurrentCellChanged(e)
            Dim r = If(CurrentRow Is Nothing, -1, CurrentRow.Index)
            If r <> mLastRow Then
                mLastRow = r
                If r >= 0 AndAlso Not mBinding Then RaiseEvent AfterRowActivate(Me, EventArgs.Empty)
            End If
        End Sub

        Protected Overrides Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
            MyBase.OnCellFormatting(e)
            If e.ColumnIndex < 0 OrElse e.RowIndex < 0 Then Return
            Dim c = DisplayLayout.Bands(0).Columns.Find(Columns(e.ColumnIndex).DataPropertyName)
            If c Is Nothing OrElse c.ValueBasedAppearance Is Nothing Then Return
            Dim a = c.ValueBasedAppearance.Find(e.Value)
            If a IsNot Nothing Then a.ApplyTo(e.CellStyle, Nothing)
        End Sub

        ''' KeyDown is raised here so that Enter reaches the form's handler without moving to the next row.
        Public Shadows Event KeyDown As KeyEventHandler
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
            If e.KeyCode <> Keys.Enter AndAlso Not e.Handled Then MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If (keyData And Keys.KeyCode) = Keys.Enter AndAlso Not IsCurrentCellInEditMode Then
                OnKeyDown(New KeyEventArgs(keyData))
                Return True
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            mDown = e.Location : mDragRaised = False
            mDownRow = HitTest(e.X, e.Y).RowIndex
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If e.Button <> MouseButtons.Left OrElse mDragRaised OrElse mDownRow < 0 Then Return
            Dim ds = SystemInformation.DragSize
            If Math.Abs(e.X - mDown.X) < ds.Width AndAlso Math.Abs(e.Y - mDown.Y) < ds.Height Then Return
            Dim sel = If(DisplayLayout.Bands(0).Override.SelectTypeRow <> 0, DisplayLayout.Bands(0).Override.SelectTypeRow, DisplayLayout.Override.SelectTypeRow)
            If sel <> SelectType.SingleAutoDrag AndAlso sel <> SelectType.ExtendedAutoDrag Then Return
            mDragRaised = True
            RaiseEvent SelectionDrag(Me, New CancelEventArgs)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            mDownRow = -1
        End Sub

        ''' Shows the rows as printed pages in a preview window, which can send them to a printer.
        Public Sub PrintPreview()
            PrintPreview(DisplayLayout, Nothing)
        End Sub
        Public Sub PrintPreview(layout As UltraGridLayout, pageSettings As Object)
            ' layout and pageSettings are ignored: pages always show the grid's visible columns,
            ' and the preview pages have a fixed size. Infragistics prints with the layout passed
            ' in.
            Dim doc As New PrintDocument
            Dim args As New CancelablePrintPreviewEventArgs(doc)
            RaiseEvent InitializePrintPreview(Me, args)
            If args.Cancel Then Return
            Dim info = args.DefaultLogicalPageLayoutInfo
            Dim nextRow = 0
            AddHandler doc.BeginPrint, Sub() nextRow = 0
            AddHandler doc.PrintPage, Sub(s, pe) pe.HasMorePages = PrintRows(pe.Graphics, pe.MarginBounds, info, nextRow)
            Using dlg As New Form With {.Text = If(doc.DocumentName, Text), .Size = New Size(900, 700), .StartPosition = FormStartPosition.CenterParent}
                Dim pages As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Color.Gray}
                Dim bar As New ToolStrip
                bar.Items.Add("Imprimir", Nothing, Sub()
                                                       Try
                                                           doc.Print()
                                                       Catch ex As Exception
                                                           MessageBox.Show(ex.Message, dlg.Text)
                                                       End Try
                                                   End Sub)
                bar.Items.Add("Fechar", Nothing, Sub() dlg.Close())
                Dim more = True
                nextRow = 0
                While more
                    Dim bmp As New Bitmap(827, 1169)
                    Using gr = Graphics.FromImage(bmp)
                        gr.Clear(Color.White)
                        more = PrintRows(gr, New Rectangle(60, 60, 707, 1049), info, nextRow)
                    End Using
                    pages.Controls.Add(New PictureBox With {.Image = bmp, .Size = bmp.Size, .Margin = New Padding(10)})
                End While
                dlg.Controls.Add(pages)
                dlg.Controls.Add(bar)
                dlg.ShowDialog(FindForm())
            End Using
        End Sub

        ''' Draws a page of the visible columns from row nextRow on; True when rows are left for another page.
        Private Function PrintRows(g As Graphics, b As Rectangle, info As LogicalPageLayoutInfo, ByRef nextRow As Integer) As Boolean
            Dim cols = VisibleColumns()
            Dim sc = Math.Min(1.0F, b.Width / CSng(Math.Max(1, cols.Sum(Function(c) c.Width))))
            Dim lh = CInt(Font.GetHeight(g)) + 4, y = b.Top, x = b.Left
            If Not String.IsNullOrEmpty(info.PageHeader) Then g.DrawString(info.PageHeader, Font, Brushes.Black, b.Left, y) : y += lh * 2
            For Each c In cols
                g.DrawString(c.HeaderText, Font, Brushes.Black, New RectangleF(x, y, c.Width * sc, lh))
                x += CInt(c.Width * sc)
            Next
            y += lh
            g.DrawLine(Pens.Black, b.Left, y, b.Right, y)
            Dim first = nextRow
            While nextRow < Rows.Count AndAlso (y + lh < b.Bottom OrElse nextRow = first)
                x = b.Left
                For Each c In cols
                    Dim cell = MyBase.Rows(nextRow).Cells(c.Index)
                    Dim al = If(c.DefaultCellStyle.Alignment.ToString().EndsWith("Right"), StringAlignment.Far, StringAlignment.Near)
                    g.DrawString(Convert.ToString(cell.FormattedValue), Font, Brushes.Black, New RectangleF(x, y, c.Width * sc - 4, lh), New StringFormat With {.Alignment = al})
                    x += CInt(c.Width * sc)
                Next
                y += lh : nextRow += 1
            End While
            If Not String.IsNullOrEmpty(info.PageFooter) Then g.DrawString(info.PageFooter, Font, Brushes.Black, b.Left, b.Bottom)
            Return nextRow < Rows.Count
        End Function
    End Class

End Namespace

Namespace Infragistics.Win

    ''' The part of a grid under a point; GetContext gives the row there.
    Public Class UIElement
        Private ReadOnly mGrid As UltraWinGrid.UltraGrid, mRow As Integer?
        Friend Sub New(grid As UltraWinGrid.UltraGrid, row As Integer?)
            mGrid = grid : mRow = row
        End Sub
        Public Function ElementFromPoint(p As Point) As UIElement
            Dim h = mGrid.HitTest(p.X, p.Y)
            Return New UIElement(mGrid, If(h.RowIndex >= 0, h.RowIndex, CType(Nothing, Integer?)))
        End Function
        Public Function GetContext(type As Type) As Object
            If mRow Is Nothing OrElse mRow.Value >= mGrid.Rows.Count Then Return Nothing
            If type Is GetType(UltraWinGrid.UltraGridRow) Then Return mGrid.Rows(mRow.Value)
            Return Nothing
        End Function
    End Class

End Namespace
