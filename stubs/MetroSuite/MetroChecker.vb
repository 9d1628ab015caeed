' Stand-in for MetroSuite.MetroChecker: a CheckBox with the MetroSuite colour members.
Public Class MetroChecker
    Inherits CheckBox

    Public Property Style As Design.Style
    Public Property CheckColor As Color
    Public Property CheckedBorderColor As Color
    Public Property DefaultColor As Color
    Public Property HoverColor As Color
    Public Property PressedColor As Color
End Class
