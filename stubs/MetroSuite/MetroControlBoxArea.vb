' Stand-in for MetroSuite.MetroControlBoxArea: one area (button) of a MetroControlBox.
Public Class MetroControlBoxArea
    Public Property DefaultColor As Color
    Public Property HighlightColor As Color
    Public Property HoverColor As Color
    Public Property IconColor As Color
    Public Property InvertIconColor As Boolean
    Public Property PressedColor As Color
    Public Property Style As Design.Style
End Class
