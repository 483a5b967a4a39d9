' Stand-in for ComponentFactory.Krypton.Toolkit (no registry serves it): the enum values, state and
' value objects that the designer files set. Palette modes and styles are kept as plain values; fonts,
' colours, texts and images are passed on to the real WinForms control that owns them.

Public Enum PaletteMode
    Office2010Blue
    Office2010Silver
End Enum

Public Enum InputControlStyle
    Ribbon
End Enum

Public Enum PaletteRelativeEdgeAlign
    Inherit
End Enum

Public Enum ButtonEnabled
    [False]
End Enum

Public Enum PaletteButtonOrientation
    FixedLeft
End Enum

Public Enum PaletteButtonStyle
    ButtonSpec
End Enum

Public Enum PaletteBackStyle
    PanelClient
    PanelAlternate
End Enum

''' <summary>Font and text colour, set on the owning control.</summary>
Public Class PaletteText
    Protected ReadOnly Owner As Control

    Public Sub New(owner As Control)
        Me.Owner = owner
    End Sub

    Public Property Font As Font
        Get
            Return Owner.Font
        End Get
        Set(value As Font)
            Owner.Font = value
        End Set
    End Property

    Public Property Color1 As Color
        Get
            Return Owner.ForeColor
        End Get
        Set(value As Color)
            Owner.ForeColor = value
        End Set
    End Property
End Class

Public Class PaletteContent
    Inherits PaletteText

    Public Sub New(owner As Control)
        MyBase.New(owner)
        ShortText = New PaletteText(owner)
    End Sub

    Public ReadOnly Property ShortText As PaletteText
End Class

Public Class PaletteBack
    Private ReadOnly _owner As Control

    Public Sub New(owner As Control)
        _owner = owner
    End Sub

    Public Property Color1 As Color
        Get
            Return _owner.BackColor
        End Get
        Set(value As Color)
            _owner.BackColor = value
        End Set
    End Property
End Class

Public Class PaletteState
    Public Sub New(owner As Control)
        Content = New PaletteContent(owner)
        Back = New PaletteBack(owner)
    End Sub

    Public ReadOnly Property Content As PaletteContent
    Public ReadOnly Property Back As PaletteBack
End Class

''' <summary>Text (or heading) and image, shown by the owning button or label.</summary>
Public Class ContentValues
    Private ReadOnly _owner As Control

    Public Sub New(owner As Control)
        _owner = owner
    End Sub

    Public Property Text As String
        Get
            Return _owner.Text
        End Get
        Set(value As String)
            _owner.Text = value
        End Set
    End Property

    Public Property Heading As String
        Get
            Return Text
        End Get
        Set(value As String)
            Text = value
        End Set
    End Property

    Public Property Image As Image
        Get
            If TypeOf _owner Is ButtonBase Then Return DirectCast(_owner, ButtonBase).Image
            Return DirectCast(_owner, Label).Image
        End Get
        Set(value As Image)
            If TypeOf _owner Is ButtonBase Then
                DirectCast(_owner, ButtonBase).Image = value
            Else
                DirectCast(_owner, Label).Image = value
            End If
        End Set
    End Property
End Class

Public Class ButtonSpecAny
    Public Property Edge As PaletteRelativeEdgeAlign
    Public Property Enabled As ButtonEnabled
    Public Property Orientation As PaletteButtonOrientation
    Public Property Style As PaletteButtonStyle
    Public Property Text As String
    Public Property UniqueName As String
End Class
