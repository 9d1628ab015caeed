' Stand-in for MetroSuite.MetroNavigationButton: a navigation (arrow) Button with the MetroSuite colour members.
Public Class MetroNavigationButton
    Inherits Button

    ''' <summary>
    ''' Only stored; MetroSuite's button paints with these.
    ''' </summary>
    Public Property Style As Design.Style
    Public Property ArrowColor As Color
    Public Property ArrowHoverColor As Color
    Public Property ArrowPressedColor As Color
    Public Property BorderColor As Color
    Public Property BorderHoverColor As Color
    Public Property BorderPressedColor As Color
    Public Property DefaultColor As Color
    Public Property DisabledArrowColor As Color
    Public Property DisabledColor As Color
    Public Property HoverColor As Color
    Public Property PressedColor As Color
End Class
