' Stand-in for the Krypton toolkit, written from the project's callers: the palette objects and
' enums that the designers and code set. They hold their values; a control that shows a value
' (KryptonLabel, KryptonPanel) listens through Changed.
Namespace ComponentFactory.Krypton.Toolkit

    Public Enum PaletteRelativeAlign
        Near
        Center
        Far
    End Enum

    <Flags()>
    Public Enum PaletteDrawBorders
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum

    Public Enum PaletteColorStyle
        ButtonPanel
        Linear45
        LinearVertical
        OneNote
        TabHighProfile
    End Enum

    Public Enum PaletteBackStyle
        GridBackgroundSheet
    End Enum

    Public Enum VisualOrientation
        Top
        Bottom
        Left
        Right
    End Enum

    ''' <summary>
    ''' Background colours. Changed runs after each change.
    ''' </summary>
    Public Class PaletteBack
        Friend Changed As Action
        Private _Color1 As Color

        Public Property Color1() As Color
            Get
                Return _Color1
            End Get
            Set(ByVal value As Color)
                _Color1 = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property

        Public Property Color2 As Color
        Public Property ColorStyle As PaletteColorStyle
        Public Property ColorAngle As Single
    End Class

    Public Class PaletteBorder
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property DrawBorders As PaletteDrawBorders
    End Class

    ''' <summary>
    ''' Text colour, font and alignment. Changed runs after each change.
    ''' </summary>
    Public Class PaletteText
        Friend Changed As Action
        Private _Color1 As Color
        Private _Font As Font
        Private _TextH As PaletteRelativeAlign
        Private _TextV As PaletteRelativeAlign

        Public Property Color1() As Color
            Get
                Return _Color1
            End Get
            Set(ByVal value As Color)
                _Color1 = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property

        Public Property Font() As Font
            Get
                Return _Font
            End Get
            Set(ByVal value As Font)
                _Font = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property

        Public Property TextH() As PaletteRelativeAlign
            Get
                Return _TextH
            End Get
            Set(ByVal value As PaletteRelativeAlign)
                _TextH = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property

        Public Property TextV() As PaletteRelativeAlign
            Get
                Return _TextV
            End Get
            Set(ByVal value As PaletteRelativeAlign)
                _TextV = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property
    End Class

    Public Class PaletteContent
        Public ReadOnly Property ShortText As New PaletteText
        Public ReadOnly Property LongText As New PaletteText
    End Class

    ''' <summary>
    ''' Back, border and content of one state of a button, a grid part or a header.
    ''' </summary>
    Public Class PaletteTriple
        Public ReadOnly Property Back As New PaletteBack
        Public ReadOnly Property Border As New PaletteBorder
        Public ReadOnly Property Content As New PaletteContent
    End Class

    Public Class PaletteDataGridViewCells
        Public ReadOnly Property HeaderColumn As New PaletteTriple
        Public ReadOnly Property HeaderRow As New PaletteTriple
        Public ReadOnly Property DataCell As New PaletteTriple
    End Class

    ''' <summary>
    ''' One state of a grid: its cells plus the background behind them.
    ''' </summary>
    Public Class PaletteDataGridViewAll
        Inherits PaletteDataGridViewCells
        Public ReadOnly Property Background As New PaletteBack
        Public Property BackStyle As PaletteBackStyle
    End Class

    Public Class PaletteHeaderGroup
        Public ReadOnly Property HeaderPrimary As New PaletteTriple
        Public ReadOnly Property HeaderSecondary As New PaletteTriple
    End Class

End Namespace
