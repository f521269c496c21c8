' Stand-in for the outside library Infragistics (see README.md, Stand-ins): Infragistics.Win.Misc, the button,
' the label and the animation control, on Windows Forms' Button, Label and Control.
Imports System.Drawing
Imports System.Windows.Forms
Imports Infragistics.Win

Namespace Infragistics.Win.Misc

    Public Class UltraButton
        Inherits Button
        Private ReadOnly mApp As AppearanceHolder
        Public Property ImageSize As Size
        Public Property ButtonStyle As UIElementButtonStyle
        Public Property UseOsThemes As DefaultableBoolean
        Public Property UseFlatMode As DefaultableBoolean
        Public Property ShowOutline As Boolean = True
        Public Property ShowFocusRect As Boolean = True
        Public Sub New()
            mApp = New AppearanceHolder(Me)
            UseVisualStyleBackColor = True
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
    End Class

    Public Class UltraLabel
        Inherits Label
        Private ReadOnly mApp As AppearanceHolder
        Private mOuter As UIElementBorderStyle
        Public Property ImageSize As Size
        Public Property BorderStyleInner As UIElementBorderStyle
        Public Property InnerBorderPadding As Size
        Public Property UseFlatMode As DefaultableBoolean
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
        Public Property BorderStyleOuter As UIElementBorderStyle
            Get
                Return mOuter
            End Get
            Set(value As UIElementBorderStyle)
                mOuter = value
                ' Every style except None and Default becomes one fixed single line here, while
                ' Infragistics draws each border style as it is named, such as raised or etched.
                BorderStyle = If(value = UIElementBorderStyle.None OrElse value = UIElementBorderStyle.Default, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
        Public Shadows Property Padding As Size
            Get
                Return New Size(MyBase.Padding.Left, MyBase.Padding.Top)
            End Get
            Set(value As Size)
                MyBase.Padding = New Padding(value.Width, value.Height, value.Width, value.Height)
            End Set
        End Property
    End Class

End Namespace

Namespace Infragistics.Win.Misc.CommonControls

    Public Enum AnimationType
        AVI = 0
        AVIFile = 1
    End Enum

    ''' Shows an animation file; here a plain panel that holds its source.
    Public Class AnimationControl
        Inherits Panel
        Public Property AnimationSource As AnimationType
        Public Property FileName As String
        ''' <summary>
        ''' This stub does nothing here, so nothing plays, whereas the Infragistics control starts
        ''' playing its file or resource.
        ''' </summary>
        Public Sub Play()
        End Sub
    End Class

End Namespace
