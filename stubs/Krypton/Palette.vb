' Stand-in for Krypton Toolkit: palette settings, values and enums.

Public Enum ButtonStyle
    Custom1
    ToolStripItem
    Form
End Enum

Public Enum LabelStyle
    NormalPanel
    TitlePanel
    BoldControl
    SmallLabel
    ItalicControl
End Enum

<Flags>
Public Enum PaletteDrawBorders
    Top = 1
    Bottom = 2
    Left = 4
    Right = 8
End Enum

Public Enum PaletteRelativeAlign
    Near
    Center
End Enum

Public Enum PaletteColorStyle
    Linear
End Enum

Public Enum PaletteImageStyle
    TileFlipX
End Enum

Public Enum PaletteButtonStyle
    LowProfile
    Standalone
End Enum

Public Enum PaletteButtonSpecStyle
    Close
End Enum

Public Enum PaletteBackStyle
    TrackBarBackCustom1Panel
End Enum

Public Enum PaletteTrackBarSize
    Small
End Enum

Public Class PaletteBack
    Private ReadOnly _changed As Action
    Private _color1 As Color
    Private _image As Image

    Friend Sub New(changed As Action)
        _changed = changed
    End Sub

    Public Property Color1 As Color
        Get
            Return _color1
        End Get
        Set(value As Color)
            _color1 = value
            _changed?.Invoke()
        End Set
    End Property

    Public Property Color2 As Color

    Public Property Image As Image
        Get
            Return _image
        End Get
        Set(value As Image)
            _image = value
            _changed?.Invoke()
        End Set
    End Property

    Public Property ImageStyle As PaletteImageStyle
End Class

Public Class PaletteBorder
    Private ReadOnly _changed As Action
    Private _color1 As Color
    Private _drawBorders As PaletteDrawBorders = PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom Or PaletteDrawBorders.Left Or PaletteDrawBorders.Right

    Friend Sub New(changed As Action)
        _changed = changed
    End Sub

    Public Property Color1 As Color
        Get
            Return _color1
        End Get
        Set(value As Color)
            _color1 = value
            _changed?.Invoke()
        End Set
    End Property

    Public Property ColorStyle As PaletteColorStyle

    Public Property DrawBorders As PaletteDrawBorders
        Get
            Return _drawBorders
        End Get
        Set(value As PaletteDrawBorders)
            _drawBorders = value
            _changed?.Invoke()
        End Set
    End Property
End Class

Public Class PaletteDouble
    Public ReadOnly Property Back As PaletteBack
    Public ReadOnly Property Border As PaletteBorder

    Friend Sub New(Optional backChanged As Action = Nothing, Optional borderChanged As Action = Nothing)
        Back = New PaletteBack(backChanged)
        Border = New PaletteBorder(borderChanged)
    End Sub
End Class

Public Class PaletteTriple
    Inherits PaletteDouble
    Public ReadOnly Property Content As New PaletteContent

    Friend Sub New(Optional backChanged As Action = Nothing)
        MyBase.New(backChanged)
    End Sub
End Class

Public Class PaletteForm
    Inherits PaletteDouble
    Public ReadOnly Property Header As PaletteDouble

    Friend Sub New(backChanged As Action)
        MyBase.New(backChanged)
        Header = New PaletteDouble(backChanged)
    End Sub
End Class

Public Class PaletteContent
    Public ReadOnly Property Image As New PaletteContentImage
    Public ReadOnly Property ShortText As New PaletteContentText
End Class

Public Class PaletteContentImage
    Public Property ImageH As PaletteRelativeAlign
    Public Property ImageV As PaletteRelativeAlign
End Class

Public Class PaletteContentText
    Public Property TextH As PaletteRelativeAlign
    Public Property MultiLineH As PaletteRelativeAlign
End Class

' Text and Image of a button, check box, radio button or label: the control's own Text and Image.
Public Class ContentValues
    Private ReadOnly _owner As Control

    Friend Sub New(owner As Control)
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

    Public Property Image As Image
        Get
            If TypeOf _owner Is KryptonLabel Then Return DirectCast(_owner, KryptonLabel).Image
            Return DirectCast(_owner, ButtonBase).Image
        End Get
        Set(value As Image)
            If TypeOf _owner Is KryptonLabel Then
                DirectCast(_owner, KryptonLabel).Image = value
                DirectCast(_owner, KryptonLabel).Fit()
            Else
                DirectCast(_owner, ButtonBase).Image = value
            End If
        End Set
    End Property
End Class

Public Class HeaderValues
    Private ReadOnly _owner As KryptonHeader
    Private _description As String = ""
    Private _image As Image

    Friend Sub New(owner As KryptonHeader)
        _owner = owner
    End Sub

    Public Property Heading As String
        Get
            Return _owner.Text
        End Get
        Set(value As String)
            _owner.Text = value
        End Set
    End Property

    Public Property Description As String
        Get
            Return _description
        End Get
        Set(value As String)
            _description = value
            _owner.Invalidate()
        End Set
    End Property

    Public Property Image As Image
        Get
            Return _image
        End Get
        Set(value As Image)
            _image = value
            _owner.Invalidate()
        End Set
    End Property
End Class
