' Stand-in for ComponentFactory.Krypton.Toolkit (no registry serves it): the Krypton form and controls
' that the designer files use, built on the real WinForms controls so that their texts, images, fonts
' and colours show and their events fire.

Public Class KryptonForm
    Inherits Form

    ''' <summary>
    ''' Only stored in this stub; in Krypton the palette mode chooses the colours the form is drawn
    ''' with.
    ''' </summary>
    Public Property PaletteMode As PaletteMode
End Class

Public Class KryptonManager
    Inherits Component

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub
End Class

Public Class KryptonButton
    Inherits Button

    Public Sub New()
        TextImageRelation = TextImageRelation.ImageBeforeText
        StateCommon = New PaletteState(Me)
        StateNormal = New PaletteState(Me)
        Values = New ContentValues(Me)
    End Sub

    Public Property PaletteMode As PaletteMode
    Public ReadOnly Property StateCommon As PaletteState
    Public ReadOnly Property StateNormal As PaletteState
    Public ReadOnly Property Values As ContentValues
End Class

Public Class KryptonTextBox
    Inherits TextBox

    Public Sub New()
        StateActive = New PaletteState(Me)
        StateNormal = New PaletteState(Me)
    End Sub

    Public Property AllowButtonSpecToolTips As Boolean
    Public Property AlwaysActive As Boolean
    ''' <summary>
    ''' Specs added here are only kept in this list and nothing shows them, whereas Krypton draws
    ''' each button spec inside the text box.
    ''' </summary>
    Public ReadOnly Property ButtonSpecs As New List(Of ButtonSpecAny)
    Public Property InputControlStyle As InputControlStyle
    Public Property PaletteMode As PaletteMode
    Public ReadOnly Property StateActive As PaletteState
    Public ReadOnly Property StateNormal As PaletteState
End Class

Public Class KryptonPanel
    Inherits Panel
    Implements ISupportInitialize

    Public Property PaletteMode As PaletteMode
    Public Property PanelBackStyle As PaletteBackStyle

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

''' <summary>A header strip with image and heading above Panel, which holds the child controls; a press
''' on the header raises this control's MouseDown.</summary>
Public Class KryptonHeaderGroup
    Inherits KryptonPanel

    Private ReadOnly _header As New Label With {.Dock = DockStyle.Top, .Height = 30, .ImageAlign = ContentAlignment.MiddleLeft,
        .TextAlign = ContentAlignment.MiddleCenter, .BackColor = SystemColors.ActiveCaption}
    Private ReadOnly _secondHeader As New Label With {.Dock = DockStyle.Bottom}

    Public Sub New()
        Panel = New KryptonPanel With {.Dock = DockStyle.Fill}
        Controls.Add(Panel)
        Controls.Add(_header)
        Controls.Add(_secondHeader)
        ValuesPrimary = New ContentValues(_header)
        ValuesSecondary = New ContentValues(_secondHeader)
        AddHandler _header.MouseDown, Sub(sender, e) OnMouseDown(e)
    End Sub

    Public Property GroupBackStyle As PaletteBackStyle
    Public ReadOnly Property Panel As KryptonPanel
    Public ReadOnly Property ValuesPrimary As ContentValues
    Public ReadOnly Property ValuesSecondary As ContentValues

    Public Property HeaderVisibleSecondary As Boolean
        Get
            Return _secondHeader.Visible
        End Get
        Set(value As Boolean)
            _secondHeader.Visible = value
        End Set
    End Property
End Class

Public Class KryptonLinkLabel
    Inherits LinkLabel

    Public Sub New()
        Values = New ContentValues(Me)
    End Sub

    Public Property PaletteMode As PaletteMode
    Public ReadOnly Property Values As ContentValues
End Class
