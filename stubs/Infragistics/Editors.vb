' Stand-in for the outside library Infragistics (see README.md, Stand-ins): Infragistics.Win.UltraWinEditors
' (text, combo, check, option set, date editors, calculator), UltraWinMaskedEdit, UltraWinProgressBar and
' UltraWinScrollBar, on the Windows Forms TextBox, ComboBox, CheckBox, Panel, DateTimePicker, ProgressBar, VScrollBar.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports Infragistics.Win

Namespace Infragistics.Win.UltraWinEditors

    ''' A button shown at the right edge of a text editor.
    Public Class EditorButton
        Public Property Key As String
        Public Property Text As String
        Public Property Appearance As New Appearance
        Public Property ButtonStyle As UIElementButtonStyle
        Public Sub New()
        End Sub
        Public Sub New(key As String)
            Me.Key = key
        End Sub
    End Class

    Public Class EditorButtonEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As EditorButton
        Public ReadOnly Property Context As Object
        Public Sub New(button As EditorButton, context As Object)
            Me.Button = button : Me.Context = context
        End Sub
    End Class

    Public Class EditorButtonsCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)
        Friend Owner As UltraTextEditor
        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            MyBase.InsertItem(index, item)
            If Owner IsNot Nothing Then Owner.ShowButton(item)
        End Sub
    End Class

    Public Class UltraTextEditor
        Inherits TextBox
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Private ReadOnly mApp As AppearanceHolder
        Public Event EditorButtonClick As EventHandler(Of EditorButtonEventArgs)
        ''' <summary>
        ''' Only adding to ButtonsRight creates a button in this stub: a plain Button docked right
        ''' that shows its Text or "...", ignoring the button's Appearance and ButtonStyle. Removing
        ''' or clearing items leaves their buttons on screen, unlike the library, where a removed
        ''' editor button disappears.
        ''' </summary>
        Public ReadOnly Property ButtonsRight As New EditorButtonsCollection
        Public Property AlwaysInEditMode As Boolean
        Public Property UseOsThemes As DefaultableBoolean
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Property ShowOverflowIndicator As Boolean
        Public Sub New()
            mApp = New AppearanceHolder(Me)
            ButtonsRight.Owner = Me
        End Sub
        Public Property Appearance As Appearance
            Get
                Return mApp.Value
            End Get
            Set(value As Appearance)
                mApp.Value = value
            End Set
        End Property
        Public Shadows Property BorderStyle As UIElementBorderStyle
            Get
                Return mBorder
            End Get
            Set(value As UIElementBorderStyle)
                mBorder = value
                MyBase.BorderStyle = If(value = UIElementBorderStyle.None, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
        Private mBorder As UIElementBorderStyle
        Public Property Scrollbars As ScrollBars
            Get
                Return MyBase.ScrollBars
            End Get
            Set(value As ScrollBars)
                MyBase.ScrollBars = value
            End Set
        End Property
        Friend Sub ShowButton(b As EditorButton)
            Dim btn As New Button With {.Text = If(b.Text, "..."), .Dock = DockStyle.Right, .Width = 22, .Cursor = Cursors.Default}
            AddHandler btn.Click, Sub() RaiseEvent EditorButtonClick(Me, New EditorButtonEventArgs(b, Nothing))
            Controls.Add(btn)
        End Sub
    End Class

    Public Class UltraComboEditor
        Inherits ComboBox
        Implements ISupportInitialize
        Private mInit As Boolean
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInit = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mInit = False
        End Sub
        Private ReadOnly mApp As AppearanceHolder
        Private WithEvents mItems As New ValueListItemsCollection
        Private mSync As Boolean
        Public Event ValueChanged As EventHandler
        Public Event AfterCloseUp As EventHandler
        Public Event SelectionChanged As EventHandler
        Public Property ButtonStyle As UIElementButtonStyle
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Property BorderStyle As UIElementBorderStyle
        Public Property UseOsThemes As DefaultableBoolean
        Public Property MaxMRUItems As Integer
        Public Property AlwaysInEditMode As Boolean
        Public Property CharacterCasing As CharacterCasing
        Public Property [ReadOnly] As Boolean
        ''' <summary>
        ''' SortStyle, MaxMRUItems and AutoCompleteMode are only stored here, so items stay in the
        ''' order they were added. The library editor sorts its list by SortStyle.
        ''' </summary>
        Public Property SortStyle As ValueListSortStyle
        Public Property AutoCompleteMode As Infragistics.Win.AutoCompleteMode
        Public Sub New()
            mApp = New AppearanceHolder(Me)
        End Sub
        Public Property Appearance As Appearance
            Get
                Return mApp.Value
            End Get
            Set(value As Appearance)
                mApp.Value = value
            End Set
        End Property
        Public Shadows ReadOnly Property Items As ValueListItemsCollection
            Get
                Return mItems
            End Get
        End Property
        Private Sub ItemsChanged(sender As Object, e As ListChangedEventArgs) Handles mItems.ListChanged
            If e.ListChangedType = ListChangedType.ItemAdded Then
                MyBase.Items.Insert(e.NewIndex, mItems(e.NewIndex))
                Return
            End If
            Dim t = Text
            mSync = True
            MyBase.BeginUpdate()
            MyBase.Items.Clear()
            For Each it In mItems
                MyBase.Items.Add(it)
            Next
            MyBase.EndUpdate()
            If DropDownStyle <> ComboBoxStyle.DropDownList Then MyBase.Text = t
            mSync = False
        End Sub
        Public Shadows Property DropDownStyle As Infragistics.Win.DropDownStyle
            Get
                Return If(MyBase.DropDownStyle = ComboBoxStyle.DropDownList, Infragistics.Win.DropDownStyle.DropDownList, Infragistics.Win.DropDownStyle.DropDown)
            End Get
            Set(value As Infragistics.Win.DropDownStyle)
                MyBase.DropDownStyle = If(value = Infragistics.Win.DropDownStyle.DropDownList, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            End Set
        End Property
        Public Property DropDownListWidth As Integer
            Get
                Return DropDownWidth
            End Get
            Set(value As Integer)
                If value > 0 Then DropDownWidth = value
            End Set
        End Property
        Public Shadows Property MaxDropDownItems As Integer
            Get
                Return MyBase.MaxDropDownItems
            End Get
            Set(value As Integer)
                MyBase.MaxDropDownItems = Math.Max(1, Math.Min(100, value))
            End Set
        End Property
        Public ReadOnly Property TextLength As Integer
            Get
                Return Text.Length
            End Get
        End Property
        Public ReadOnly Property SelectedItem As ValueListItem
            Get
                Return TryCast(MyBase.SelectedItem, ValueListItem)
            End Get
        End Property
        ''' The DataValue of the chosen item, else the typed text.
        Public Property Value As Object
            Get
                Dim it = SelectedItem
                If it Is Nothing Then
                    For Each v In mItems
                        If v.ToString() = Text Then Return v.DataValue
                    Next
                    Return Text
                End If
                Return it.DataValue
            End Get
            Set(value As Object)
                Dim i = mItems.ValueListItemIndex(value)
                If i >= 0 Then
                    SelectedIndex = i
                Else
                    SelectedIndex = -1
                    Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
                End If
            End Set
        End Property
        Public Sub Clear()
            SelectedIndex = -1
            Text = ""
        End Sub
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If Not mSync AndAlso Not mInit Then RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not mSync Then RaiseEvent SelectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub OnDropDownClosed(e As EventArgs)
            MyBase.OnDropDownClosed(e)
            RaiseEvent AfterCloseUp(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class UltraCheckEditor
        Inherits CheckBox
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Private ReadOnly mApp As AppearanceHolder
        Public Sub New()
            mApp = New AppearanceHolder(Me)
        End Sub
        Public Property Appearance As Appearance
            Get
                Return mApp.Value
            End Get
            Set(value As Appearance)
                mApp.Value = value
            End Set
        End Property
        Public Property BackColorInternal As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property
        Public Property CheckedValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                ' CBool gives False for Nothing but throws for DBNull in this stub. The library's
                ' CheckedValue accepts a null value as the indeterminate state.
                Checked = CBool(value)
            End Set
        End Property
    End Class

    ''' A set of option buttons made from its items; CheckedIndex is the chosen one.
    Public Class UltraOptionSet
        Inherits Panel
        Implements ISupportInitialize
        Private mInit As Boolean
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInit = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mInit = False
        End Sub
        Private ReadOnly mApp As AppearanceHolder
        Private WithEvents mItems As New ValueListItemsCollection
        Private mChecked As Integer = -1
        Private mBuilding As Boolean
        Public Event ValueChanged As EventHandler
        Public Property ItemSpacingVertical As Integer
        Public Property ItemSpacingHorizontal As Integer
        Public Property ItemOrigin As Point
        Public Property TextIndentation As Integer
        Public Property UseOsThemes As DefaultableBoolean
        Public Sub New()
            mApp = New AppearanceHolder(Me)
        End Sub
        Public Property Appearance As Appearance
            Get
                Return mApp.Value
            End Get
            Set(value As Appearance)
                mApp.Value = value
            End Set
        End Property
        Public Property BackColorInternal As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property
        Public Shadows Property BorderStyle As UIElementBorderStyle
        Public ReadOnly Property Items As ValueListItemsCollection
            Get
                Return mItems
            End Get
        End Property
        Private Sub Rebuild(sender As Object, e As EventArgs) Handles mItems.ListChanged
            mBuilding = True
            SuspendLayout()
            Controls.Clear()
            For i = 0 To mItems.Count - 1
                Dim rb As New RadioButton With {.Text = mItems(i).ToString(), .AutoSize = True, .Tag = i, .Checked = (i = mChecked)}
                AddHandler rb.CheckedChanged, AddressOf RadioChanged
                Controls.Add(rb)
            Next
            LayItems()
            ResumeLayout()
            mBuilding = False
        End Sub
        ' The items, a line of their text high, go down from ItemOrigin and on in the next column where the control's height
        ' ends; laid again when the control is sized (the designer sizes it after adding its items).
        Private Sub LayItems()
            Dim x = ItemOrigin.X, y = ItemOrigin.Y, colW = 0
            For Each rb As RadioButton In Controls
                rb.MaximumSize = New Size(0, rb.Font.Height)
                Dim h = rb.PreferredSize.Height
                If y > ItemOrigin.Y AndAlso y + h > Height Then
                    x += colW + ItemSpacingHorizontal : y = ItemOrigin.Y : colW = 0
                End If
                rb.Bounds = New Rectangle(x, y, rb.PreferredSize.Width, h)
                y += h + ItemSpacingVertical
                colW = Math.Max(colW, rb.PreferredSize.Width)
            Next
        End Sub
        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            LayItems()
        End Sub
        Private Sub RadioChanged(sender As Object, e As EventArgs)
            Dim rb = DirectCast(sender, RadioButton)
            If Not mBuilding AndAlso rb.Checked Then CheckedIndex = CInt(rb.Tag)
        End Sub
        Public Property CheckedIndex As Integer
            Get
                Return mChecked
            End Get
            Set(value As Integer)
                If value = mChecked Then Return
                mChecked = value
                mBuilding = True
                For Each rb As RadioButton In Controls
                    rb.Checked = (CInt(rb.Tag) = value)
                Next
                mBuilding = False
                If Not mInit Then RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public ReadOnly Property CheckedItem As ValueListItem
            Get
                Return If(mChecked >= 0 AndAlso mChecked < mItems.Count, mItems(mChecked), Nothing)
            End Get
        End Property
        Public Property Value As Object
            Get
                Return If(CheckedItem Is Nothing, Nothing, CheckedItem.DataValue)
            End Get
            Set(value As Object)
                CheckedIndex = mItems.ValueListItemIndex(value)
            End Set
        End Property
    End Class

    ''' A date editor; Value is the Date shown.
    Public Class UltraDateTimeEditor
        Inherits DateTimePicker
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Private ReadOnly mApp As AppearanceHolder
        Public Property BorderStyle As UIElementBorderStyle
        Public Property UseOsThemes As DefaultableBoolean
        Public Property PromptChar As Char
        Public Sub New()
            mApp = New AppearanceHolder(Me)
            Format = DateTimePickerFormat.Short
        End Sub
        Public Property Appearance As Appearance
            Get
                Return mApp.Value
            End Get
            Set(value As Appearance)
                mApp.Value = value
            End Set
        End Property
        Public Shadows Property Value As Object
            Get
                Return MyBase.Value.Date
            End Get
            Set(value As Object)
                ' In this stub a Nothing or DBNull value is ignored and the previous date stays
                ' shown. The library editor can hold and display an empty value.
                If value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso IsDate(value) Then
                    MyBase.Value = New Date(Math.Min(MaxDate.Ticks, Math.Max(MinDate.Ticks, CDate(value).Ticks)))
                End If
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                Return MyBase.Value.ToShortDateString()
            End Get
            Set(value As String)
                Me.Value = value
            End Set
        End Property
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinEditors.UltraWinCalc

    Public Enum CalculatorDropDownStyle
        [Default] = 0
        CurrencyCalculator = 1
    End Enum

    Public Class CalculatorButton
        Public Property Key As String
        Public Property Text As String
        Public Property KeyCodeValue As Integer
        Public Property KeyCodeAlternateValue As Integer
        Public Sub New()
        End Sub
        Public Sub New(key As String)
            Me.Key = key
        End Sub
    End Class

    Public Class CalculatorButtonsCollection
        Inherits List(Of CalculatorButton)
    End Class

    ''' A number box; Value is the number typed.
    Public Class UltraCalculatorDropDown
        Inherits TextBox
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Private ReadOnly mApp As AppearanceHolder
        Public ReadOnly Property Buttons As New CalculatorButtonsCollection
        Public Property CalculatorDropDownStyle As CalculatorDropDownStyle
        Public Property NullText As String
        Public Property UseOsThemes As DefaultableBoolean
        Public Sub New()
            mApp = New AppearanceHolder(Me)
            TextAlign = HorizontalAlignment.Right
        End Sub
        Public Property Appearance As Appearance
            Get
                Return mApp.Value
            End Get
            Set(value As Appearance)
                mApp.Value = value
            End Set
        End Property
        Public Shadows Property BorderStyle As UIElementBorderStyle
        Public Property Value As Object
            Get
                Dim d As Double
                Return If(Double.TryParse(Text, d), d, 0.0)
            End Get
            Set(value As Object)
                Text = If(value Is Nothing, "", value.ToString())
            End Set
        End Property
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinMaskedEdit

    Public Enum EditAsType
        UseSpecifiedMask = 0
        [Double] = 1
        [Integer] = 2
        DateTime = 3
        [String] = 4
    End Enum

    ''' A text box whose Value is its text read as EditAs says.
    Public Class UltraMaskedEdit
        Inherits TextBox
        Private ReadOnly mApp As AppearanceHolder
        Public Property EditAs As EditAsType
        ''' <summary>
        ''' InputMask and PromptChar are stored but never applied, so any text can be typed here.
        ''' The library control enforces its mask while the user types.
        ''' </summary>
        Public Property InputMask As String
        Public Property PromptChar As Char
        Public Sub New()
            mApp = New AppearanceHolder(Me)
        End Sub
        Public Property Appearance As Appearance
            Get
                Return mApp.Value
            End Get
            Set(value As Appearance)
                mApp.Value = value
            End Set
        End Property
        Public Property Value As Object
            Get
                Dim t = Text.Trim()
                Select Case EditAs
                    Case EditAsType.Double
                        Dim d As Double
                        Return If(Double.TryParse(t, d), d, 0.0)
                    Case EditAsType.Integer
                        Dim d As Double
                        Return If(Double.TryParse(t, d), CInt(d), 0)
                    Case EditAsType.DateTime
                        Return If(IsDate(t), CObj(CDate(t)), DBNull.Value)
                End Select
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
            End Set
        End Property
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinProgressBar

    Public Class UltraProgressBar
        Inherits ProgressBar
        Public Property BorderStyle As UIElementBorderStyle
        Public Property UseOsThemes As DefaultableBoolean
        Public Property UseFlatMode As DefaultableBoolean
        Public Shadows Property Value As Integer
            Get
                Return MyBase.Value
            End Get
            Set(value As Integer)
                MyBase.Value = Math.Max(Minimum, Math.Min(Maximum, value))
            End Set
        End Property
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinScrollBar

    Public Class ScrollBarInfo
        Public Property Enabled As Boolean = True
        Public Property Orientation As Orientation = Orientation.Vertical
        Public Property SetFocusOnClick As Boolean
        Public Property ScrollTipsEnabled As Boolean
    End Class

    Public Class UltraScrollBar
        Inherits VScrollBar
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        ''' <summary>
        ''' Orientation is ignored in this stub, because the class derives from VScrollBar and is
        ''' always vertical. The library's scroll bar can be horizontal.
        ''' </summary>
        Public ReadOnly Property ScrollBarInfo As New ScrollBarInfo
        Public Property NonAutoSize As Size
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinSchedule

    Public Enum SpinIncrementUnit
        Days = 0
        Week = 1
        Weeks = 2
        Months = 3
    End Enum

    Public Class DateButtonsCollection
        Inherits List(Of CalendarCombo.DateButton)
    End Class

    ''' A date box with a drop-down calendar; Value is the Date chosen.
    Public Class UltraCalendarCombo
        Inherits DateTimePicker
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Public ReadOnly Property DateButtons As New DateButtonsCollection
        Public Property ButtonStyle As UIElementButtonStyle
        Public Property BorderStyle As UIElementBorderStyle
        Public Property UseOsThemes As DefaultableBoolean
        Public Property NonAutoSizeHeight As Integer
        Public Property AllowMonthPopup As Boolean = True
        ''' <summary>
        ''' SpinButtonsVisible, WeekNumbersVisible and DateButtons are stored but never drawn in
        ''' this stub. The library calendar combo shows spin buttons, week numbers and date buttons
        ''' when they are set.
        ''' </summary>
        Public Property SpinButtonsVisible As Boolean
        Public Property SpinButtonIncrement As SpinIncrementUnit
        Public Property WeekNumbersVisible As Boolean
        Public Sub New()
            Format = DateTimePickerFormat.Short
        End Sub
        Public Shadows Property Value As Object
            Get
                Return MyBase.Value.Date
            End Get
            Set(value As Object)
                ' A Nothing or DBNull value is ignored here and the previous date is kept. The
                ' library calendar combo can be cleared to a null value.
                If value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso IsDate(value) Then
                    MyBase.Value = New Date(Math.Min(MaxDate.Ticks, Math.Max(MinDate.Ticks, CDate(value).Ticks)))
                End If
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                Return MyBase.Value.ToShortDateString()
            End Get
            Set(value As String)
                Me.Value = value
            End Set
        End Property
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinSchedule.CalendarCombo

    Public Class DateButton
        Public Property Key As String
        Public Property Text As String
        Public Property Type As Integer
    End Class

End Namespace
