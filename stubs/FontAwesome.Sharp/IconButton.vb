' Stand-in for FontAwesome.Sharp, which NuGet does not serve here. The glyphs are missing art: an
' IconButton shows a plain circle of IconSize in IconColor as its Image, where the icon goes.
Public Enum IconChar
    CircleCheck
    CirclePlay
    CommentDots
    FileLines
    FolderPlus
    List
    PhotoFilm
    RectangleList
    VolumeHigh
End Enum

Public Enum IconFont
    Auto
End Enum

Public Class IconButton
    Inherits Button

    Private _iconColor As Color = Color.Black
    Private _iconSize As Integer = 48

    Public Property IconChar As IconChar
    Public Property IconFont As IconFont

    Public Property IconColor As Color
        Get
            Return _iconColor
        End Get
        Set(value As Color)
            _iconColor = value
            DrawIcon()
        End Set
    End Property

    Public Property IconSize As Integer
        Get
            Return _iconSize
        End Get
        Set(value As Integer)
            _iconSize = value
            DrawIcon()
        End Set
    End Property

    Private Sub DrawIcon()
        Dim icon As New Bitmap(IconSize, IconSize)
        Using g = Graphics.FromImage(icon), pen As New Pen(IconColor, 2)
            g.DrawEllipse(pen, 1, 1, IconSize - 3, IconSize - 3)
        End Using
        Image = icon
    End Sub
End Class
