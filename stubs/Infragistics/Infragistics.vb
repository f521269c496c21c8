' Stand-in for the outside library Infragistics (see README.md, Stand-ins): Infragistics.Win, the shared
' appearance, value-list and enum types the controls of the other files use.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Infragistics.Win

    Public Enum DefaultableBoolean
        [Default] = 0
        [True] = 1
        [False] = 2
    End Enum
    Public Enum Alpha
        [Default] = 0
        Opaque = 1
        Transparent = 2
        UseAlphaLevel = 3
    End Enum
    Public Enum AutoCompleteMode
        [Default] = 0
        None = 1
        Append = 2
        Suggest = 3
        SuggestAppend = 4
    End Enum
    ''' <summary>
    ''' This stub defines only two operators, where Infragistics offers many more, such as
    ''' not-equals and less-than; in Matches any operator other than GreaterThan is treated as
    ''' equality.
    ''' </summary>
    Public Enum ConditionOperator
        [Equals] = 0
        GreaterThan = 1
    End Enum
    Public Enum DropDownStyle
        [Default] = 0
        DropDown = 1
        DropDownList = 2
    End Enum
    Public Enum EmbeddableElementDisplayStyle
        [Default] = 0
        Standard = 1
        Office2003 = 2
        Office2007 = 3
        VisualStudio2005 = 4
    End Enum
    Public Enum GradientStyle
        [Default] = 0
        None = 1
        Vertical = 2
        Horizontal = 3
        ForwardDiagonal = 4
        BackwardDiagonal = 5
        Elliptical = 6
        Rectangular = 7
    End Enum
    Public Enum HAlign
        [Default] = 0
        Left = 1
        Center = 2
        Right = 3
    End Enum
    Public Enum VAlign
        [Default] = 0
        Top = 1
        Middle = 2
        Bottom = 3
    End Enum
    Public Enum HeaderStyle
        [Default] = 0
        Standard = 1
        WindowsVista = 2
    End Enum
    Public Enum TextPlacement
        [Default] = 0
        After = 1
        Below = 2
        BelowImage = 3
        Centered = 4
        FromClientArea = 5
        Hidden = 6
        LeftEdge = 7
        None = 8
        Right = 9
        RightBottom = 10
        RightOfImage = 11
        RightOfImageAndText = 12
        West = 13
    End Enum
    Public Enum UIElementBorderStyle
        [Default] = 0
        None = 1
        Solid = 2
        Inset = 3
        Raised = 4
        InsetSoft = 5
        RaisedSoft = 6
        Dotted = 7
        Dashed = 8
        Etched = 9
        Rounded1 = 10
        Rounded1Etched = 11
        Rounded2 = 12
        Rounded3 = 13
        Rounded4 = 14
        Rounded4Thick = 15
        RoundedFlat = 16
        RoundedThick = 17
        [Single] = 18
        SolidBackfill = 19
        Style3D = 20
        Button = 21
        WindowsVista = 22
    End Enum
    Public Enum UIElementButtonStyle
        [Default] = 0
        Borderless = 1
        Button = 2
        Button3D = 3
        ButtonSoft = 4
        Flat = 5
        FlatBorderless = 6
        ItunesButton = 7
        ListButton = 8
        Office2003 = 9
        Office2003Button = 10
        Office2003ToolbarButton = 11
        Office2007Button = 12
        Office2007CalendarCellButtonNeighborVert = 13
        Office2007RibbonButton = 14
        Office2007RibbonFileMenuButton = 15
        Office2007RibbonToolButton = 16
        Office2007ToggleButton = 17
        Office2010Button = 18
        Office2010CalendarButton = 19
        OfficeXPToolbarButton = 20
        PopupSoftBorderless = 21
        ThemeWindowsVista = 22
        VisualStudio2005Button = 23
        WindowsVista = 24
        WindowsVistaButton = 25
        WindowsXPCommandButton = 26
    End Enum
    Public Enum ValueListSortStyle
        None = 0
        Ascending = 1
        Descending = 2
    End Enum

    ''' The font part of an Appearance.
    Public Class FontData
        Friend Event Changed As EventHandler
        Private mName As String, mSize As Single
        Private mBold, mItalic, mUnderline, mStrikeout As DefaultableBoolean
        Private Sub Touch()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Public Property Name As String
            Get
                Return mName
            End Get
            Set(value As String)
                mName = value : Touch()
            End Set
        End Property
        Public Property SizeInPoints As Single
            Get
                Return mSize
            End Get
            Set(value As Single)
                mSize = value : Touch()
            End Set
        End Property
        Public Property Bold As DefaultableBoolean
            Get
                Return mBold
            End Get
            Set(value As DefaultableBoolean)
                mBold = value : Touch()
            End Set
        End Property
        Public Property Italic As DefaultableBoolean
            Get
                Return mItalic
            End Get
            Set(value As DefaultableBoolean)
                mItalic = value : Touch()
            End Set
        End Property
        Public Property Underline As DefaultableBoolean
            Get
                Return mUnderline
            End Get
            Set(value As DefaultableBoolean)
                mUnderline = value : Touch()
            End Set
        End Property
        Public Property Strikeout As DefaultableBoolean
            Get
                Return mStrikeout
            End Get
            Set(value As DefaultableBoolean)
                mStrikeout = value : Touch()
            End Set
        End Property
        Private Shared Function Parse(s As String) As DefaultableBoolean
            Return If(String.Equals(s, "True", StringComparison.OrdinalIgnoreCase), DefaultableBoolean.True,
                      If(String.Equals(s, "False", StringComparison.OrdinalIgnoreCase), DefaultableBoolean.False, DefaultableBoolean.Default))
        End Function
        Public Property BoldAsString As String
            Get
                Return mBold.ToString()
            End Get
            Set(value As String)
                Bold = Parse(value)
            End Set
        End Property
        Public Property ItalicAsString As String
            Get
                Return mItalic.ToString()
            End Get
            Set(value As String)
                Italic = Parse(value)
            End Set
        End Property
        Public Property UnderlineAsString As String
            Get
                Return mUnderline.ToString()
            End Get
            Set(value As String)
                Underline = Parse(value)
            End Set
        End Property
        Public Property StrikeoutAsString As String
            Get
                Return mStrikeout.ToString()
            End Get
            Set(value As String)
                Strikeout = Parse(value)
            End Set
        End Property
        ''' The font this data makes from a base font; Nothing when nothing is set.
        Friend Function MakeFont(baseFont As Font) As Font
            If mName Is Nothing AndAlso mSize = 0 AndAlso mBold = 0 AndAlso mItalic = 0 AndAlso mUnderline = 0 AndAlso mStrikeout = 0 Then Return Nothing
            Dim st As FontStyle = baseFont.Style
            If mBold <> 0 Then st = If(mBold = DefaultableBoolean.True, st Or FontStyle.Bold, st And Not FontStyle.Bold)
            If mItalic <> 0 Then st = If(mItalic = DefaultableBoolean.True, st Or FontStyle.Italic, st And Not FontStyle.Italic)
            If mUnderline <> 0 Then st = If(mUnderline = DefaultableBoolean.True, st Or FontStyle.Underline, st And Not FontStyle.Underline)
            If mStrikeout <> 0 Then st = If(mStrikeout = DefaultableBoolean.True, st Or FontStyle.Strikeout, st And Not FontStyle.Strikeout)
            Try
                Return New Font(If(mName, baseFont.FontFamily.Name), If(mSize > 0, mSize, baseFont.SizeInPoints), st)
            Catch
                Return Nothing
            End Try
        End Function
    End Class

    ''' Colours, font, image and alignment that a control or a part of it shows.
    Public Class Appearance
        Friend Event Changed As EventHandler
        Private mBack, mBack2, mFore, mBorder, mBackDis, mBackDis2, mForeDis As Color
        Private mImage As Object
        Private mHAlign, mImageHAlign As HAlign
        Private mVAlign, mImageVAlign As VAlign
        Private WithEvents mFont As New FontData
        Public Property BackGradientStyle As GradientStyle
        Public Property BackColorAlpha As Alpha
        Public Property ThemedElementAlpha As Alpha
        Public Property AlphaLevel As Short
        Public Sub New()
        End Sub
        ''' <summary>
        ''' The key argument is ignored and kept nowhere in this stub, whereas an Infragistics
        ''' Appearance keeps it as its Key, by which an appearances collection finds it.
        ''' </summary>
        Public Sub New(key As String)
        End Sub
        Private Sub Touch() Handles mFont.Changed
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Public ReadOnly Property FontData As FontData
            Get
                Return mFont
            End Get
        End Property
        Public Property BackColor As Color
            Get
                Return mBack
            End Get
            Set(value As Color)
                mBack = value : Touch()
            End Set
        End Property
        Public Property BackColor2 As Color
            Get
                Return mBack2
            End Get
            Set(value As Color)
                mBack2 = value : Touch()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return mFore
            End Get
            Set(value As Color)
                mFore = value : Touch()
            End Set
        End Property
        ''' <summary>
        ''' Setting BorderColor, or any of the three disabled colours below, raises no Changed event
        ''' in this stub, so an AppearanceHolder does not re-apply the appearance; ApplyTo never
        ''' uses these colours either.
        ''' </summary>
        Public Property BorderColor As Color
            Get
                Return mBorder
            End Get
            Set(value As Color)
                mBorder = value
            End Set
        End Property
        Public Property BackColorDisabled As Color
            Get
                Return mBackDis
            End Get
            Set(value As Color)
                mBackDis = value
            End Set
        End Property
        Public Property BackColorDisabled2 As Color
            Get
                Return mBackDis2
            End Get
            Set(value As Color)
                mBackDis2 = value
            End Set
        End Property
        Public Property ForeColorDisabled As Color
            Get
                Return mForeDis
            End Get
            Set(value As Color)
                mForeDis = value
            End Set
        End Property
        ''' <summary>
        ''' Only a System.Drawing.Image reaches a control through ApplyTo; an index or key into an
        ''' image list, which Infragistics accepts here, shows nothing in this stub.
        ''' </summary>
        Public Property Image As Object
            Get
                Return mImage
            End Get
            Set(value As Object)
                mImage = value : Touch()
            End Set
        End Property
        Public Property TextHAlign As HAlign
            Get
                Return mHAlign
            End Get
            Set(value As HAlign)
                mHAlign = value : Touch()
            End Set
        End Property
        Public Property TextVAlign As VAlign
            Get
                Return mVAlign
            End Get
            Set(value As VAlign)
                mVAlign = value : Touch()
            End Set
        End Property
        Public Property TextHAlignAsString As String
            Get
                Return mHAlign.ToString()
            End Get
            Set(value As String)
                TextHAlign = CType([Enum].Parse(GetType(HAlign), value, True), HAlign)
            End Set
        End Property
        Public Property TextVAlignAsString As String
            Get
                Return mVAlign.ToString()
            End Get
            Set(value As String)
                TextVAlign = CType([Enum].Parse(GetType(VAlign), value, True), VAlign)
            End Set
        End Property
        Public Property ImageHAlign As HAlign
            Get
                Return mImageHAlign
            End Get
            Set(value As HAlign)
                mImageHAlign = value : Touch()
            End Set
        End Property
        Public Property ImageVAlign As VAlign
            Get
                Return mImageVAlign
            End Get
            Set(value As VAlign)
                mImageVAlign = value : Touch()
            End Set
        End Property

        ''' The content alignment that TextHAlign/TextVAlign give, or the fallback when neither is set.
        Friend Function TextAlign(fallback As ContentAlignment) As ContentAlignment
            If mHAlign = 0 AndAlso mVAlign = 0 Then Return fallback
            Dim col As Integer = If(mHAlign = HAlign.Left, 0, If(mHAlign = HAlign.Right, 2, If(mHAlign = HAlign.Center, 1, AlignCol(fallback))))
            Dim row As Integer = If(mVAlign = VAlign.Top, 0, If(mVAlign = VAlign.Bottom, 2, If(mVAlign = VAlign.Middle, 1, AlignRow(fallback))))
            Return CType(1 << (row * 4 + col), ContentAlignment)
        End Function
        Private Shared Function AlignCol(a As ContentAlignment) As Integer
            Dim v As Integer = CInt(a)
            Return If((v And &H111) <> 0, 0, If((v And &H222) <> 0, 1, 2))
        End Function
        Private Shared Function AlignRow(a As ContentAlignment) As Integer
            Dim v As Integer = CInt(a)
            Return If(v < &H10, 0, If(v < &H100, 1, 2))
        End Function

        ''' Puts the set colours, font and image on a Windows Forms control.
        Friend Sub ApplyTo(c As Control)
            Try
                If Not mBack.IsEmpty Then c.BackColor = mBack
            Catch
            End Try
            If Not mFore.IsEmpty Then c.ForeColor = mFore
            Dim f = mFont.MakeFont(c.Font)
            If f IsNot Nothing Then c.Font = f
            Dim img = TryCast(mImage, Image)
            If TypeOf c Is ButtonBase Then
                Dim b = DirectCast(c, ButtonBase)
                If img IsNot Nothing Then b.Image = img
                b.TextAlign = TextAlign(b.TextAlign)
            ElseIf TypeOf c Is Label Then
                Dim l = DirectCast(c, Label)
                If img IsNot Nothing Then l.Image = img
                l.TextAlign = TextAlign(l.TextAlign)
            End If
        End Sub
        ''' Puts the set colours and font on a grid cell style.
        Friend Sub ApplyTo(s As DataGridViewCellStyle, baseFont As Font)
            If Not mBack.IsEmpty Then s.BackColor = mBack
            If Not mFore.IsEmpty Then s.ForeColor = mFore
            If baseFont IsNot Nothing Then
                Dim f = mFont.MakeFont(baseFont)
                If f IsNot Nothing Then s.Font = f
            End If
            If mHAlign <> 0 OrElse mVAlign <> 0 Then
                Dim a = TextAlign(ContentAlignment.MiddleLeft)
                s.Alignment = CType([Enum].Parse(GetType(DataGridViewContentAlignment), a.ToString()), DataGridViewContentAlignment)
            End If
        End Sub
    End Class

    ''' Holds an Appearance for a control and re-applies it whenever it or its parts change.
    Friend Class AppearanceHolder
        Private WithEvents mApp As Appearance
        Private ReadOnly mTarget As Control
        Public Sub New(target As Control)
            mTarget = target
        End Sub
        Public Property Value As Appearance
            Get
                If mApp Is Nothing Then mApp = New Appearance
                Return mApp
            End Get
            Set(v As Appearance)
                mApp = v
                Changed(Nothing, Nothing)
            End Set
        End Property
        Private Sub Changed(sender As Object, e As EventArgs) Handles mApp.Changed
            If mApp IsNot Nothing Then mApp.ApplyTo(mTarget)
        End Sub
    End Class

    ''' One value with its display text, for combo editors and option sets.
    Public Class ValueListItem
        Friend Owner As ValueListItemsCollection
        Private mText As String
        Public Property DataValue As Object
        Public Property DisplayText As String
            Get
                Return mText
            End Get
            Set(value As String)
                mText = value
                If Owner IsNot Nothing Then Owner.Touch()
            End Set
        End Property
        Public Property CheckState As CheckState
        Public Property Tag As Object
        Public Sub New()
        End Sub
        Public Sub New(dataValue As Object)
            Me.DataValue = dataValue
        End Sub
        Public Sub New(dataValue As Object, displayText As String)
            Me.DataValue = dataValue
            Me.DisplayText = displayText
        End Sub
        Public Overrides Function ToString() As String
            If DisplayText IsNot Nothing Then Return DisplayText
            Return If(DataValue Is Nothing, "", DataValue.ToString())
        End Function
    End Class

    ''' The items of a combo editor or an option set; tells its owner when they change.
    Public Class ValueListItemsCollection
        Inherits System.Collections.ObjectModel.Collection(Of ValueListItem)
        Friend Event ListChanged As EventHandler(Of System.ComponentModel.ListChangedEventArgs)
        Public Overloads Function Add(dataValue As Object, displayText As String) As ValueListItem
            Dim it As New ValueListItem(dataValue, displayText)
            Add(it)
            Return it
        End Function
        Public Overloads Function Add(dataValue As Object) As ValueListItem
            Dim it = TryCast(dataValue, ValueListItem)
            If it Is Nothing Then it = New ValueListItem(dataValue, If(dataValue Is Nothing, "", dataValue.ToString()))
            Add(it)
            Return it
        End Function
        Public Sub AddRange(items As ValueListItem())
            For Each it In items
                Add(it)
            Next
        End Sub
        Public Function ValueListItemIndex(dataValue As Object) As Integer
            For i = 0 To Count - 1
                If Object.Equals(Items(i).DataValue, dataValue) Then Return i
            Next
            Return -1
        End Function
        Friend Sub Touch()
            RaiseEvent ListChanged(Me, New System.ComponentModel.ListChangedEventArgs(System.ComponentModel.ListChangedType.Reset, -1))
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As ValueListItem)
            item.Owner = Me
            MyBase.InsertItem(index, item)
            RaiseEvent ListChanged(Me, New System.ComponentModel.ListChangedEventArgs(System.ComponentModel.ListChangedType.ItemAdded, index))
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Touch()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Touch()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As ValueListItem)
            item.Owner = Me
            MyBase.SetItem(index, item)
            Touch()
        End Sub
    End Class

    Public Interface ICondition
        Function Matches(value As Object) As Boolean
    End Interface

    ''' A value test (=, >) on a cell's value.
    Public Class OperatorCondition
        Implements ICondition
        Private ReadOnly mOp As ConditionOperator, mValue As Object
        ''' <summary>
        ''' The caseSensitive and valueType arguments are ignored in this stub. Matches converts the
        ''' cell value to the compare value's own runtime type and compares with Comparer.Default,
        ''' so string tests follow that comparer rather than the flag.
        ''' </summary>
        Public Sub New(op As ConditionOperator, compareValue As Object, caseSensitive As Boolean, valueType As Type)
            mOp = op : mValue = compareValue
        End Sub
        Public Function Matches(value As Object) As Boolean Implements ICondition.Matches
            If value Is Nothing OrElse IsDBNull(value) Then Return False
            Dim c As Integer
            Try
                c = Comparer.Default.Compare(Convert.ChangeType(value, mValue.GetType()), mValue)
            Catch
                Return False
            End Try
            Return If(mOp = ConditionOperator.GreaterThan, c > 0, c = 0)
        End Function
    End Class

    ''' Appearances chosen by the first condition a cell's value meets.
    Public Class ConditionValueAppearance
        Private ReadOnly mConds As ICondition(), mApps As Appearance()
        Public Sub New(conditions As ICondition(), appearances As Appearance())
            mConds = conditions : mApps = appearances
        End Sub
        Friend Function Find(value As Object) As Appearance
            For i = 0 To mConds.Length - 1
                If mConds(i).Matches(value) Then Return mApps(i)
            Next
            Return Nothing
        End Function
    End Class

    Public Class PropertyChangedEventArgs
        Inherits EventArgs
        Public Property PropId As Object
    End Class

End Namespace
